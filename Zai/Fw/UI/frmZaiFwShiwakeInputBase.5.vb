' Declares the events that menu selections, guide focus loss, receipt image display, stacker
' actions, deletion and a category change raise to derived forms, plus the properties that
' configure the form. Layout flags show or hide their panels and then recompute panel or sheet
' sizes. Date and period setters refresh dependent tax data only when the value really changes.
' Most data properties read through the shared holder m_ShiwakeInputBaseDataHolder, and option
' licence checks are cached per name in m_licenceInfo.
Imports System.ComponentModel
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.BaseGrid

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Framework.UI

Partial Class frmZaiFwShiwakeInputBase
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

#Region "Event"

#Region "メニューストリップ関連のイベント"
    '「画面」メニュー選択
    Protected Friend Event mnuKcShohizeiUchiwakeCheckItemClick As mnuKcShohizeiUchiwakeCheckItemClickEventHandler
    ''' <summary>
    ''' Each menu event is Protected Friend, so derived forms handle the selection while this base
    ''' form only raises it.
    ''' </summary>
    Protected Friend Event mnuKsHikakuKessanshoOutputItemClick As mnuKsHikakuKessanshoOutputItemClickEventHandler
    Protected Friend Event mnuKsKanrenItemClick As mnuKsKanrenItemClickEventHandler
    Protected Friend Event mnuKsKessanshoOutputItemClick As mnuKsKessanshoOutputItemClickEventHandler
    Protected Friend Event mnuKsSankiHikakuSonekiOutputItemClick As mnuKsSankiHikakuSonekiOutputItemClickEventHandler
    Protected Friend Event mnuMonthShiryoItemClick As mnuMonthShiryoItemClickEventHandler
    Protected Friend Event mnuMsHojoKamokuInputItemClick As mnuMsHojoKamokuInputItemClickEventHandler
    Protected Friend Event mnuMsKakuninMarkInputItemClick As mnuMsKakuninMarkInputItemClickEventHandler
    Protected Friend Event mnuMsKanjoKamokuInputItemClick As mnuMsKanjoKamokuInputItemClickEventHandler
    Protected Friend Event mnuMsKazeiKubunSortSetteiItemClick As mnuMsKazeiKubunSortSetteiItemClickEventHandler
    Protected Friend Event mnuMsShiwakeJishoInputItemClick As mnuMsShiwakeJishoInputItemClickEventHandler
    Protected Friend Event mnuMsTekiyoInputItemClick As mnuMsTekiyoInputItemClickEventHandler
    Protected Friend Event mnuShiwakeMaisuItemClick As mnuShiwakeMaisuItemClickEventHandler
    Protected Friend Event mnuSwCheckListOutputItemClick As mnuSwCheckListOutputItemClickEventHandler
    Protected Friend Event mnuSwFukugoInputItemClick As mnuSwFukugoInputItemClickEventHandler
    Protected Friend Event mnuSwFurikaeDenpyoOutputItemClick As mnuSwFurikaeDenpyoOutputItemClickEventHandler
    Protected Friend Event mnuSwKinoSelectItemClick As mnuSwKinoSelectItemClickEventHandler
    Protected Friend Event mnuSwMotochoInputItemClick As mnuSwMotochoInputItemClickEventHandler
    Protected Friend Event mnuSwNikkeihyoOutputItemClick As mnuSwNikkeihyoOutputItemClickEventHandler
    Protected Friend Event mnuSwNikkichoInputItemClick As mnuSwNikkichoInputItemClickEventHandler
    Protected Friend Event mnuSwRenzokuSearchItemClick As mnuSwRenzokuSearchItemClickEventHandler
    Protected Friend Event mnuSwSuitochoInputItemClick As mnuSwSuitochoInputItemClickEventHandler
    Protected Friend Event mnuSwZaimu2InputItemClick As mnuSwZaimu2InputItemClickEventHandler
    Protected Friend Event mnuTorokuTeiseiItemClick As mnuTorokuTeiseiItemClickEventHandler
    '「計算書」メニュー選択
    Protected Friend Event mnuKcHibetsushukeiItemClick As mnuKcHibetsushukeiItemClickEventHandler
    Protected Friend Event mnuKcKamokubetsuRengetsuShukeiItemClick As mnuKcKamokubetsuRengetsuShukeiItemClickEventHandler
    '「業務選択」メニュー選択
    Protected Friend Event mnuGtSuitochoOutputItemClick As mnuGtSuitochoOutputItemClickEventHandler
    '「表示」メニュー選択
    '業務機能一覧表
    Protected Friend Event mnuSwKinoListMenuItemClick As mnuSwKinoListMenuItemClickEventHandler
    Protected Friend Event mnuSwInvoiceKeikasochiMenuItemClick As mnuSwInvoiceKeikasochiMenuItemClickEventHandler
#End Region

    ''' <summary>
    ''' Lets derived forms react when the embedded guide held in CurrentImplantGuide loses focus.
    ''' </summary>
    Protected Friend Event CurrentImplantGuide_Leave As CurrentImplantGuide_LeaveEventHandler

    Protected Friend Event ShowReciptImageEvent As ShowReciptImageEventEventHandler

    Protected Friend Event ShiwakeStackerDuplicateEvent As ShiwakeStackerDuplicateEventEventHandler

    Protected Friend Event ShiwakeStackerQuoteEvent As ShiwakeStackerQuoteEventEventHandler

    Protected Friend Event ShiwakeStackerClearEvent As ShiwakeStackerClearEventEventHandler

    Protected Friend Event ShiwakeDelete As ShiwakeDeleteEventHandler

    Protected Friend Event KessanKbnChangeEvent As KessanKbnChangeEventEventHandler


#End Region

#Region "メニューストリップ"

#End Region


#Region "プロパティ"

    <Category("Jalnorex"), _
      Description("月指定エリアを使用するかどうかのフラグを設定、または取得します。"), _
      DefaultValue(True)> _
    Public Property UseGetsujiArea() As Boolean
        Get
            Return m_UseGetsujiArea
        End Get
        Set(ByVal Value As Boolean)
            m_UseGetsujiArea = Value
            ' Showing or hiding the panel changes the space left for the other areas, so
            ' PanelSizeSetting recomputes the layout. Redraw is switched off before the
            ' recalculation and back on after it, so the sheet is not repainted at intermediate
            ' sizes.
            Me.pnlBaseGetsuji.Visible = m_UseGetsujiArea
            SetSheetRedraw(False)
            PanelSizeSetting()
            SetSheetRedraw(True)
        End Set
    End Property

    <Category("Jalnorex"), _
      Description("ユーザエリアを使用するかどうかのフラグを設定、または取得します。"), _
      DefaultValue(True)> _
    Public Property UseUserArea() As Boolean
        Get
            Return m_UseUserArea
        End Get
        Set(ByVal Value As Boolean)
            ' Same show, suspend redraw, resize, resume redraw sequence as UseGetsujiArea, applied
            ' to the user area panel.
            m_UseUserArea = Value
            Me.pnlBaseUserArea.Visible = m_UseUserArea
            SetSheetRedraw(False)
            PanelSizeSetting()
            SetSheetRedraw(True)
        End Set
    End Property

    <Category("Jalnorex"), _
     Description("埋め込みガイドエリアを使用するかどうかのフラグを設定、または取得します。"), _
     DefaultValue(True)> _
    Public Property UseImplantGuideArea() As Boolean
        Get
            Return m_UseImplantGuideArea
        End Get
        Set(ByVal Value As Boolean)
            ' An unchanged value returns at once, so repeated assignments never reset the guides
            ' or resize the sheet. Unlike the two flags above, this one resizes through
            ' SheetSizeSetting and does not suspend redraw.
            If m_UseImplantGuideArea = Value Then Return
            m_UseImplantGuideArea = Value
            Me.pnlBaseImplantGuide.Visible = Value
            Me.splBaseImplantGuide.Visible = Value

            ' Only turning the area off resets the guides with InitializeAllGuide(True). Turning
            ' it back on does no reset.
            If Not Value Then
                InitializeAllGuide(True)
            End If

            SheetSizeSetting()
        End Set
    End Property

    <Category("Jalnorex"), _
    Description("メニューバーの表示状態を設定・取得します。")> _
    Public Property UseMenuArea() As Boolean
        Get
            Return m_UseMenuArea
        End Get
        Set(ByVal Value As Boolean)
            m_UseMenuArea = Value
            ' Only pnlDummy's visibility changes here. No layout recalculation follows, unlike the
            ' other area flags.
            Me.pnlDummy.Visible = m_UseMenuArea
        End Set
    End Property

    <Category("Jalnorex"), _
    Description("税率日付を設定・取得します。")> _
    Public Property ValidDate() As Date
        Get
            Return m_ValidDate
        End Get
        Set(ByVal Value As Date)
            ' Date.Equals compares values, so assigning the same date again triggers none of the
            ' refreshes.
            If Not Date.Equals(m_ValidDate, Value) Then
                m_ValidDate = Value
                ' In the designer the new date is still stored, but the data refresh calls are
                ' skipped.
                If Me.DesignMode Then
                    Return
                End If
                ' The field is assigned before these three calls, so any of them that reads
                ' ValidDate sees the new date. They run in this order, and UpdateSeikyuKbnData
                ' receives Nothing.
                UpdateZeiritsuData()
                UpdateKazeiData()
                UpdateSeikyuKbnData(Nothing)
            End If
        End Set
    End Property


    <Category("Jalnorex"), _
    Description("排他機能で使用する機能IDです。"), _
    DefaultValue("ZaiF")> _
    Public Property ExclusionFuncID() As String
        Get
            Return m_ExclusionFuncID
        End Get
        Set(ByVal value As String)
            m_ExclusionFuncID = value
        End Set
    End Property

#Region "Public"

    <Browsable(False)> _
    Public Property BasicInfoData() As ZaiBasicInfoData
        Get
            ' Returns Nothing instead of failing when the holder has not been created. The setter
            ' has no such guard and needs the holder to exist.
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            Return m_ShiwakeInputBaseDataHolder.BasicInfo
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            m_ShiwakeInputBaseDataHolder.BasicInfo = Value
            ' Enables menuShiwakeStackerItem4 from DelDenpyoDispKbn of the first row of
            ' M_ZaiBasicInfo, so any non-Nothing value must carry at least one row there.
            ' Assigning Nothing leaves the menu item's state as it was.
            If Value IsNot Nothing Then
                Me.menuShiwakeStackerItem4.Enabled = m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).DelDenpyoDispKbn
            End If
        End Set
    End Property

    ''' <summary>
    ''' Default indexed property, so form("name") returns whether that option licence is usable.
    ''' </summary>
    Default Public ReadOnly Property IsOptionLicence(ByVal licenceName As String) As Boolean
        Get
            ' The first lookup of a name calls GetCmmOptionLicense and caches True only for
            ' OptionLicenceKbn.Usable. Later lookups return the cached Boolean without checking
            ' again, so a licence change during the form's lifetime is not picked up.
            If Not Me.m_licenceInfo.ContainsKey(licenceName) Then
                'なければライセンスのチェックを実施しキャッシュに保管
                Dim chkLicence As Framework.Data.FwkConst.OptionLicenceKbn = ZaiFwUIUtil.GetCmmOptionLicense(Me.UserContext, licenceName)
                Me.m_licenceInfo.Add(licenceName, chkLicence = FwkConst.OptionLicenceKbn.Usable)
            End If
            Return Me.m_licenceInfo(licenceName)
        End Get
    End Property

    Public ReadOnly Property UseTorihikiGuide() As Boolean
        Get
            ' Both conditions must hold: the VerR06 licence is usable, checked through the cached
            ' IsOptionLicence, and M_CmmTorihikisaki has at least one row. For example, a usable
            ' licence with 0 rows still gives False.
            If Not Me.IsOptionLicence("VerR06") Then
                Return False
            End If

            If Me.TorihikisakiData.M_CmmTorihikisaki.Rows.Count <= 0 Then
                Return False
            End If

            Return True
        End Get
    End Property


    <Category("Jalnorex"), _
    Description("画面終了時に各コントロール及びデータの破棄を行うかの制御を設定します。"), _
    DefaultValue(True)> _
    Public Property IsDataDispose() As Boolean
        Get
            Return m_isDataDispose
        End Get
        Set(ByVal Value As Boolean)
            m_isDataDispose = Value
        End Set
    End Property

    <Browsable(False)> _
    Public Property FormExpansionType() As Integer
        Get
            ' Returns 0 when no holder exists. The setter assumes the holder exists.
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return 0
            End If
            Return m_ShiwakeInputBaseDataHolder.FormExpansionType
        End Get
        Set(value As Integer)
            m_ShiwakeInputBaseDataHolder.FormExpansionType = value
        End Set
    End Property

    Public ReadOnly Property OptionLicense(ByVal optionNumber As Integer) As Integer
        Get
            ' Reads straight from the holder with no Nothing check, unlike BasicInfoData and
            ' FormExpansionType.
            Return m_ShiwakeInputBaseDataHolder.OptionLicense(optionNumber)
        End Get
    End Property

    <Browsable(False)> _
    Public Property GetsujiSelectorKiKbn() As Zai.Fw.Data.ZaiFwConst.KiKbn
        Get
            Return m_GetsujiSelectorKiKbn
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiFwConst.KiKbn)
            ' Only a real change stores the value and calls UpdateKazeiData. That is one of the
            ' refreshes ValidDate also triggers, but the rate and UpdateSeikyuKbnData refreshes do
            ' not run here.
            If Not m_GetsujiSelectorKiKbn.Equals(Value) Then
                m_GetsujiSelectorKiKbn = Value
                UpdateKazeiData()
            End If
        End Set
    End Property

    <Category("Jalnorex"), _
    DefaultValue(True), Description("排他機能を使用する場合はTrue、使用しない場合はFalse")> _
    Public Property UseExclusion() As Boolean
        Get
            Return m_UseExclusion
        End Get
        Set(ByVal Value As Boolean)
            ' Only stores the flag. Nothing else is refreshed when it changes.
            m_UseExclusion = Value
        End Set
    End Property

    <Browsable(False)> _
    Public ReadOnly Property IsExclusionError() As Boolean
        Get
            ' Read-only here. m_isExclusionError is assigned by other code in the class.
            Return m_isExclusionError
        End Get
    End Property


#End Region 'Public

#End Region 'プロパティ

#Region "Public"
    <Browsable(False)> _
    Public Property CurrentImplantGuide() As ZaiFwImplantGuideBase
        Get
            ' Plain field access. Assigning a guide raises no event and causes no refresh.
            Return m_CurrentImplantGuide
        End Get
        Set(ByVal Value As ZaiFwImplantGuideBase)
            m_CurrentImplantGuide = Value
        End Set
    End Property

    <Browsable(False)> _
    Public ReadOnly Property KamokuGuide() As ZaiFwImplantGuideKamoku
        Get
            ' Like the other guide accessors below, this returns a control owned by the data
            ' holder and does not create it. Access fails if m_ShiwakeInputBaseDataHolder is
            ' Nothing.
            Return Me.m_ShiwakeInputBaseDataHolder.KamokuGuideControl
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property HojoGuide() As ZaiFwImplantGuideHojoKamoku
        Get
            Return Me.m_ShiwakeInputBaseDataHolder.HojoGuideControl
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property ShohizeiGuide() As ZaiFwImplantGuideShohizei
        Get
            Return Me.m_ShiwakeInputBaseDataHolder.ShohizeiGuideControl
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property BumonGuide() As ZaiFwImplantGuideBumon
        Get
            Return Me.m_ShiwakeInputBaseDataHolder.BumonGuideControl
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property RensoTekiyoGuide() As ZaiFwImplantGuideRensoTekiyo
        Get
            ' Like KamokuGuide, this returns the holder's existing guide control and needs the
            ' holder to be set.
            Return Me.m_ShiwakeInputBaseDataHolder.RensoTekiyoGuideControl
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property KeyTekiyoGuide() As ZaiFwImplantGuideKeyTekiyo
        Get
            Return Me.m_ShiwakeInputBaseDataHolder.KeyTekiyoGuideControl
        End Get
    End Property


#End Region

End Class
