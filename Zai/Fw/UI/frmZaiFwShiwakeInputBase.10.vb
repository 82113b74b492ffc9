' Wires up and lays out the journal-entry form's embedded guide lists and its entry sheet, and
' keeps the tax and billing lookup data the entry rows depend on. ReBuildGuideControl creates or
' reuses the guide controls held in m_ShiwakeInputBaseDataHolder. ReleaseImplantGuideInstance and
' ProtectGuideState detach those guides and save their state so they can be handed to another
' screen. PanelSizeSetting must run SetSplitter first, because SheetSizeSetting divides by the row
' heights SetSplitter stores. The tax-rate, tax-category and billing-category lists are loaded
' through service gateways into fields that depend on ValidDate. AddTokuteiKazeiShiireToTokiyo
' edits the description text and caret to match the tax categories.
Imports Jalnorex.Ixvorio
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Partial Public Class frmZaiFwShiwakeInputBase

  Inherits FormBase

#Region "Declarations"


#End Region
#Region "プロパティ"
  '請求区分Logic

#End Region
#Region "共通部品"
  ''' <summary>
  ''' ガイドコントロールを再構築した場合は、それぞれのプロパティを再設定します。
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub ReBuildGuideControl(ByVal IsFast As Boolean)
    ' Becomes True when the fast path has to create at least one guide. In that case the guides
    ' are added to the panel and initialised instead of just being re-parented.
    Dim RebuildFlg As Boolean = False
    ' Layout stays suspended until the end of the method, so the adds, resizes and expansion are
    ' laid out in a single pass.
    Me.pnlBaseImplantGuide.SuspendLayout()
    ' On the fast path, any guide missing from the data holder is created here. Guides that
    ' already exist are kept as they are.
    If IsFast = True Then
      If Me.m_ShiwakeInputBaseDataHolder.KamokuGuideControl Is Nothing Then
        Me.m_ShiwakeInputBaseDataHolder.KamokuGuideControl = New ZaiFwImplantGuideKamoku
        RebuildFlg = True
      End If
      If Me.m_ShiwakeInputBaseDataHolder.HojoGuideControl Is Nothing Then
        Me.m_ShiwakeInputBaseDataHolder.HojoGuideControl = New ZaiFwImplantGuideHojoKamoku
        RebuildFlg = True
      End If
      If Me.m_ShiwakeInputBaseDataHolder.ShohizeiGuideControl Is Nothing Then
        Me.m_ShiwakeInputBaseDataHolder.ShohizeiGuideControl = New ZaiFwImplantGuideShohizei
        RebuildFlg = True
      End If
      If Me.m_ShiwakeInputBaseDataHolder.BumonGuideControl Is Nothing Then
        Me.m_ShiwakeInputBaseDataHolder.BumonGuideControl = New ZaiFwImplantGuideBumon
        RebuildFlg = True
      End If
      ' The progress bar is moved partway through creating the guides.
      Me.myProgress.Value = 20
      If Me.m_ShiwakeInputBaseDataHolder.RensoTekiyoGuideControl Is Nothing Then
        Me.m_ShiwakeInputBaseDataHolder.RensoTekiyoGuideControl = New ZaiFwImplantGuideRensoTekiyo
        RebuildFlg = True
      End If
      If Me.m_ShiwakeInputBaseDataHolder.KeyTekiyoGuideControl Is Nothing Then
        Me.m_ShiwakeInputBaseDataHolder.KeyTekiyoGuideControl = New ZaiFwImplantGuideKeyTekiyo
        RebuildFlg = True
      End If
      If Me.m_ShiwakeInputBaseDataHolder.CodeTekiyoGuideControl Is Nothing Then
        Me.m_ShiwakeInputBaseDataHolder.CodeTekiyoGuideControl = New ZaiFwImplantGuideCodeTekiyo
        RebuildFlg = True
      End If
      If Me.m_ShiwakeInputBaseDataHolder.TorihikisakiGuideControl Is Nothing Then
        Me.m_ShiwakeInputBaseDataHolder.TorihikisakiGuideControl = New ZaiFwImplantGuideTorihikisaki
        RebuildFlg = True
      End If
      If Me.m_ShiwakeInputBaseDataHolder.TannitsuJishoGuideControl Is Nothing Then
        Me.m_ShiwakeInputBaseDataHolder.TannitsuJishoGuideControl = New ZaiFwImplantGuideTannitsuJisho
        RebuildFlg = True
      End If
      If Me.m_ShiwakeInputBaseDataHolder.ShiwakeStackerGuideControl Is Nothing Then
        ' Unlike the other guides, creating this one does not set RebuildFlg. If it is the only
        ' guide created, the method still takes the re-parent-only branch.
        Me.m_ShiwakeInputBaseDataHolder.ShiwakeStackerGuideControl = New ZaiFwImplantGuideShiwakeStacker
      End If
    End If
    ' All guides already existed, so they are not added to the panel again or reinitialised. Each
    ' is only pointed back at this form. isNoGuide is set so that ReAssignmentGuide later calls
    ' ReBuildGuide(True).
    If IsFast = True AndAlso Not RebuildFlg = True Then
      '初期化済みの場合
      Me.m_ShiwakeInputBaseDataHolder.KamokuGuideControl.myParent = Me
      Me.m_ShiwakeInputBaseDataHolder.HojoGuideControl.myParent = Me
      Me.m_ShiwakeInputBaseDataHolder.BumonGuideControl.myParent = Me
      Me.m_ShiwakeInputBaseDataHolder.ShohizeiGuideControl.myParent = Me
      Me.m_ShiwakeInputBaseDataHolder.RensoTekiyoGuideControl.myParent = Me
      Me.m_ShiwakeInputBaseDataHolder.KeyTekiyoGuideControl.myParent = Me
      Me.m_ShiwakeInputBaseDataHolder.CodeTekiyoGuideControl.myParent = Me
      Me.m_ShiwakeInputBaseDataHolder.TorihikisakiGuideControl.myParent = Me
      Me.m_ShiwakeInputBaseDataHolder.TannitsuJishoGuideControl.myParent = Me
      Me.m_ShiwakeInputBaseDataHolder.ShiwakeStackerGuideControl.myParent = Me
      Me.isNoGuide = True
    Else
      ' This branch runs when IsFast is False, or when something was just created. It assumes
      ' every guide in the holder is non-Nothing, so a slow-path call depends on an earlier
      ' fast-path call having filled the holder.
      Me.pnlBaseImplantGuide.Controls.Add(Me.m_ShiwakeInputBaseDataHolder.KamokuGuideControl)
      Me.pnlBaseImplantGuide.Controls.Add(Me.m_ShiwakeInputBaseDataHolder.HojoGuideControl)
      Me.pnlBaseImplantGuide.Controls.Add(Me.m_ShiwakeInputBaseDataHolder.BumonGuideControl)
      Me.pnlBaseImplantGuide.Controls.Add(Me.m_ShiwakeInputBaseDataHolder.ShohizeiGuideControl)
      Me.pnlBaseImplantGuide.Controls.Add(Me.m_ShiwakeInputBaseDataHolder.RensoTekiyoGuideControl)
      Me.pnlBaseImplantGuide.Controls.Add(Me.m_ShiwakeInputBaseDataHolder.KeyTekiyoGuideControl)
      Me.pnlBaseImplantGuide.Controls.Add(Me.m_ShiwakeInputBaseDataHolder.CodeTekiyoGuideControl)
      Me.pnlBaseImplantGuide.Controls.Add(Me.m_ShiwakeInputBaseDataHolder.TorihikisakiGuideControl)
      Me.pnlBaseImplantGuide.Controls.Add(Me.m_ShiwakeInputBaseDataHolder.TannitsuJishoGuideControl)
      Me.pnlBaseImplantGuide.Controls.Add(Me.m_ShiwakeInputBaseDataHolder.ShiwakeStackerGuideControl)

      '摘要は、初期化直後しか設定できない
      Me.m_ShiwakeInputBaseDataHolder.KamokuGuideControl.SortKbn = NInt(BasicInfoData.M_ZaiBasicInfo(0).KanjoGuideSortNumber)
      ' The account guide takes KanjoGuideSortNumber from the first basic-info row. The three
      ' description-style guides all take TekiyoGuideSortNumber. The remaining guides get no sort
      ' setting.
      Me.m_ShiwakeInputBaseDataHolder.RensoTekiyoGuideControl.SortKbn = NInt(BasicInfoData.M_ZaiBasicInfo(0).TekiyoGuideSortNumber)
      Me.m_ShiwakeInputBaseDataHolder.KeyTekiyoGuideControl.SortKbn = NInt(BasicInfoData.M_ZaiBasicInfo(0).TekiyoGuideSortNumber)
      Me.m_ShiwakeInputBaseDataHolder.TorihikisakiGuideControl.SortKbn = NInt(BasicInfoData.M_ZaiBasicInfo(0).TekiyoGuideSortNumber)

      'ふりがな検索区分
      Dim isFurigana As Boolean = NBool(BasicInfoData.M_ZaiBasicInfo(0).TekiyoFuriganaSearchKbn)
      ' One furigana-search flag from basic info is shared by the four description and customer
      ' guides.
      Me.m_ShiwakeInputBaseDataHolder.RensoTekiyoGuideControl.IsFuriganaSerch = isFurigana
      Me.m_ShiwakeInputBaseDataHolder.KeyTekiyoGuideControl.IsFuriganaSerch = isFurigana
      Me.m_ShiwakeInputBaseDataHolder.CodeTekiyoGuideControl.IsFuriganaSerch = isFurigana
      Me.m_ShiwakeInputBaseDataHolder.TorihikisakiGuideControl.IsFuriganaSerch = isFurigana

      ' InitializeGuide comes after SortKbn and IsFuriganaSerch are assigned, so the guides start
      ' up with those settings already in place.
      Me.m_ShiwakeInputBaseDataHolder.KamokuGuideControl.InitializeGuide()
      Me.m_ShiwakeInputBaseDataHolder.HojoGuideControl.InitializeGuide()
      Me.m_ShiwakeInputBaseDataHolder.BumonGuideControl.InitializeGuide()
      Me.m_ShiwakeInputBaseDataHolder.ShohizeiGuideControl.InitializeGuide()
      Me.m_ShiwakeInputBaseDataHolder.RensoTekiyoGuideControl.InitializeGuide()
      Me.m_ShiwakeInputBaseDataHolder.KeyTekiyoGuideControl.InitializeGuide()
      Me.m_ShiwakeInputBaseDataHolder.CodeTekiyoGuideControl.InitializeGuide()
      Me.m_ShiwakeInputBaseDataHolder.TorihikisakiGuideControl.InitializeGuide()
      Me.m_ShiwakeInputBaseDataHolder.TannitsuJishoGuideControl.InitializeGuide()
      Me.m_ShiwakeInputBaseDataHolder.ShiwakeStackerGuideControl.InitializeGuide()

      ' Form expansion is applied only on the fast path when guides were newly created. A
      ' slow-path call leaves the panel's expansion as it was.
      If IsFast = True Then
        If RebuildFlg = True Then
          SizeChangeController.FormExpansion(Me.pnlBaseImplantGuide, Me.UserContext, Me.m_ShiwakeInputBaseDataHolder.FormExpansionType)
        End If
      End If
    End If
    Me.pnlBaseImplantGuide.ResumeLayout()
  End Sub

  Private Sub PreviousGuide()
    ' Forwards to the active guide. PreviousGuide passes False as the first argument and NextGuide
    ' passes True; the second argument is False in both.
    m_CurrentImplantGuide.PageScroll(False, False)
  End Sub

  Private Sub NextGuide()
    m_CurrentImplantGuide.PageScroll(True, False)
  End Sub

  ''' <summary>
  ''' 仕訳入力画面に常駐しているガイドを非表示にする事ができます。
  ''' </summary>
  ''' <param name="IsHide"></param>
  ''' <remarks></remarks>
  Private Sub InitializeAllGuide(Optional ByVal IsHide As Boolean = True)
    ' Only controls in the panel that derive from ZaiFwImplantGuideBase are touched. For each one,
    ' TargetControl is cleared every time, while hiding depends on IsHide, which defaults to True.
    For Each Ctl As Control In Me.pnlBaseImplantGuide.Controls
      If TypeOf Ctl Is ZaiFwImplantGuideBase Then
        Dim Guide = DirectCast(Ctl, ZaiFwImplantGuideBase)
        If IsHide = True Then
          Guide.HideGuide()
        End If
        Guide.TargetControl = Nothing
      End If
    Next
  End Sub

#End Region
#Region "画面サイズ設定"

  ''' <summary>
  ''' レイアウトに合うように、画面サイズを設定します。
  ''' </summary>
  ''' <remarks></remarks>
  Public Sub PanelSizeSetting()
    ' Does nothing before the form has loaded, because the guide and list sheets that SetSplitter
    ' measures may not exist yet.
    If Me.m_IsLoaded = False Then '画面ロード後に呼ばれた場合に実行
      Exit Sub
    End If

    ' The order matters: SetSplitter stores GuideRowHeight and ShiwakeRowHeight, and
    ' SheetSizeSetting divides by both of them.
    Me.SetSplitter()
    Me.SheetSizeSetting()
  End Sub
  ''' <summary>
  ''' シートのサイズを設定します。
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub SheetSizeSetting()
    If Me.m_IsLoaded = False Then
      Exit Sub
    End If

    Dim ListHeight As Integer = 0
    Dim ListHeaderHeight As Integer = 0
    Dim sheet As GrapeCity.Win.ElTabelle.MultiRowSheet

    ' Uses the first MultiRowSheet directly inside pnlBaseList. Its header height is counted only
    ' while column headers are visible.
    sheet = Me.GetSheet(Me.pnlBaseList)
    If sheet.ColumnHeaders.Visible = True Then
      ListHeaderHeight = sheet.ColumnHeaders.GetRowHeight(0)
    End If

    ' When the guide area is shown, each guide is cut down to a whole number of guide rows plus 3
    ' pixels. For example, a 250 px panel with 20 px rows gives 250 \ 20 = 12 rows, so 12 × 20 + 3
    ' = 243.
    If Me.UseImplantGuideArea = True Then
      '札表示あり
      For Each objGuide As ZaiFwImplantGuideBase In Me.pnlBaseImplantGuide.Controls
        If TypeOf objGuide Is ZaiFwImplantGuideBase Then
          objGuide.Height = CInt(Me.pnlBaseImplantGuide.Height \ GuideRowHeight) * GuideRowHeight + 3
        End If
      Next
      ListHeight = Me.pnlBaseList.Height
    Else
      '札表示なし
      ListHeight = Me.pnlBaseArea.Height
    End If

    ' Rounds the list down to whole entry rows. For example, a 300 px area with a 24 px header and
    ' 18 px rows gives 300 − 26 = 274. Then 274 \ 18 = 15 rows, 15 × 18 + 2 = 272, and adding the
    ' header back gives 296.
    ListHeight -= ListHeaderHeight + 2
    ListHeight = CInt(ListHeight \ ShiwakeRowHeight) * ShiwakeRowHeight + 2
    ListHeight += ListHeaderHeight
    ' Every control directly inside pnlBaseList gets the same computed height, not only the sheet.
    For Each objList As Control In Me.pnlBaseList.Controls
      objList.Height = ListHeight
    Next
  End Sub
  Private Sub SetSplitter()
    Dim sheet As GrapeCity.Win.ElTabelle.MultiRowSheet
    ' The guide header height is measured as the account guide's total height minus the height of
    ' its sheet. The other guides are assumed to have the same layout.
    sheet = Me.GetSheet(Me.m_ShiwakeInputBaseDataHolder.KamokuGuideControl)
    GuideHeadrHeight = Me.m_ShiwakeInputBaseDataHolder.KamokuGuideControl.Height - sheet.Height
    GuideRowHeight = Me.GetRowHeight(sheet)
    sheet = Me.GetSheet(Me.pnlBaseList)
    ShiwakeRowHeight = Me.GetRowHeight(sheet)
    ' MinSize is set only while it is still 0, so a value set earlier is kept. CInt rounds half to
    ' even: a 25 px header gives 12.5, which becomes 12.
    If Me.splBaseImplantGuide.MinSize = 0 Then
      Me.splBaseImplantGuide.MinSize = CInt(GuideHeadrHeight / 2)
    End If
    Me.splBaseImplantGuide.MinExtra = ShiwakeRowHeight     '仕訳行一行分だけは表示されるように設定
  End Sub
  ''' <summary>
  ''' Looks only at direct children and returns the first MultiRowSheet found. If there is none, the
  ''' uninitialised local is returned as Nothing.
  ''' </summary>
  Private Function GetSheet(ByVal ParentControl As Control) As GrapeCity.Win.ElTabelle.MultiRowSheet
    Dim sheet As GrapeCity.Win.ElTabelle.MultiRowSheet
    For Each objChild As Control In ParentControl.Controls
      If TypeOf objChild Is GrapeCity.Win.ElTabelle.MultiRowSheet Then
        sheet = objChild
        Exit For
      End If
    Next
    Return sheet
  End Function
  ''' <summary>
  ''' One row is the sum of the template's row-header heights. For example, a two-line template with
  ''' 18 px and 18 px lines gives 36 px. This matches the multi-line entry rows that the sizing
  ''' divides by.
  ''' </summary>
  Private Function GetRowHeight(ByVal sheet As GrapeCity.Win.ElTabelle.MultiRowSheet) As Integer
    Dim TotalHeight As Integer = 0
    For I As Integer = 0 To sheet.Template.RowHeaders.MaxRows - 1
      TotalHeight += sheet.Template.RowHeaders.GetRowHeight(I)
    Next
    Return TotalHeight
  End Function
  ''' <summary>
  ''' Applies to both the guide panel and the list panel, including sheets nested at any depth.
  ''' </summary>
  Public Sub SetSheetRedraw(ByVal Value As Boolean)
    Me.SetSheetRedraw(Me.pnlBaseImplantGuide, Value)
    Me.SetSheetRedraw(Me.pnlBaseList, Value)
  End Sub
  Private Sub SetSheetRedraw(ByVal Crl As Control, ByVal Value As Boolean)
    Dim sheet As GrapeCity.Win.ElTabelle.MultiRowSheet
    For Each ctl As Control In Crl.Controls
      If TypeOf ctl Is GrapeCity.Win.ElTabelle.MultiRowSheet Then
        sheet = DirectCast(ctl, GrapeCity.Win.ElTabelle.MultiRowSheet)
        ' Redraw is assigned only when it differs from Value, so sheets already in the requested
        ' state are left alone. The recursion then goes on into every child control.
        If sheet.Redraw <> Value Then sheet.Redraw = Value
      End If
      SetSheetRedraw(ctl, Value)
    Next
  End Sub
  ''' <summary>
  ''' チェックを行います。
  ''' </summary>
  ''' <returns></returns>
  ''' <remarks>Validateは、ContainerControlからオーバーライドできないため、新規定義します。</remarks>
  Public Shadows Function Validate() As Boolean
    Dim isValid As Boolean = True
    ' When the active control is a ZaiFwUserControlBase, its own Validate tree is checked first.
    ' The base validation runs only if that check passes.
    If TypeOf Me.ActiveControl Is ZaiFwUserControlBase Then
      'GridSheetのエラー問題を回避します。
      isValid = OnValidate(DirectCast(Me.ActiveControl, Control), True)
      If isValid = True Then
        isValid = MyBase.Validate()
      End If
    Else
      isValid = MyBase.Validate()
    End If
    Return isValid
  End Function

  ''' <summary>
  ''' ZaiFwUserControlBase用のValidateMethod
  ''' </summary>
  ''' <returns>エラーの有無 True:正常 False:エラー</returns>
  ''' <remarks>Validateは、ContainerControlからオーバーライドできないため、新規定義します。</remarks>
  Private Function OnValidate(ByVal TargetControl As Control, ByVal isValid As Boolean) As Boolean
    ' Children are checked before their parent, depth first. After the first failure, later calls
    ' receive False and return at once, so no further ZaiFwUserControlBase.Validate is called.
    If TargetControl.HasChildren = True Then
      For Each ctl As Control In TargetControl.Controls
        isValid = OnValidate(ctl, isValid)
      Next
    End If
    If isValid = False Then '不正値があったらチェックは終了
      Return isValid
    End If
    If TypeOf TargetControl Is ZaiFwUserControlBase Then
      Dim uc As ZaiFwUserControlBase = DirectCast(TargetControl, ZaiFwUserControlBase)
      isValid = uc.Validate()
    End If
    Return isValid
  End Function

#End Region

#Region "科目ガイド設定"

#Region "補助科目使用数の更新"
  ''' <summary>
  ''' 科目ガイドの使用回数を１増やす。
  ''' </summary>
  ''' <returns>科目ガイドの使用回数</returns>
  ''' <remarks></remarks>
  Public Function UpdateKamokuGuideDispKbn() As Integer
    ' Delegates to KamokuGuide and returns whatever count it reports.
    Return KamokuGuide.UpdateGuideDispKbn()
  End Function
#End Region
#End Region

#Region "単文摘要ガイドコードを非表示にするかどうか"

#Region "蓮送摘要ガイド使用回数の更新"


  ''' <summary>
  ''' 蓮送摘要の使用回数を１増やす。
  ''' </summary>
  ''' <returns>蓮送摘要の使用回数</returns>
  ''' <remarks></remarks>
  Public Function UpdateRensoTekiyoGuideUserCount() As Integer
    ' Each of the three description and customer counters below is a pass-through to its guide's
    ' UpdateUseCount.
    Return RensoTekiyoGuide.UpdateUseCount()
  End Function
#End Region

#Region "キー摘要使用回数の更新"


  ''' <summary>
  ''' キー摘要の使用回数を１増やす。
  ''' </summary>
  ''' <returns>キー摘要の使用回数</returns>
  ''' <remarks></remarks>
  Public Function UpdateKeyTekiyoGuideUserCount() As Integer
    Return KeyTekiyoGuide.UpdateUseCount()
  End Function


#End Region

#Region "取引先使用数の更新"


  ''' <summary>
  ''' 取引先摘要の使用回数を１増やす。
  ''' </summary>
  ''' <returns>取引先摘要の使用回数</returns>
  ''' <remarks></remarks>
  Public Function UpdateTorihikisakiGuideUserCount() As Integer
    Return TorihikisakiGuide.UpdateUseCount()
  End Function

#End Region

#End Region

#Region "課税区分関連"
  Public Sub GetKazeiKbn()
    ' The tax settings that apply at ValidDate supply the business-category and tax-category
    ' arguments. The result replaces m_FwkKazeiData, so changing ValidDate needs another call
    ' here.
    Dim Info As ZaiShohizeiSetting.ShohizeiInfo = Me.ShohizeiSetting.GetShohizeiSetting(Me.ValidDate)

    Dim zaiFwkazei As New ServiceGateway.ZaiFwShohizeiKbnLogicGW()

    m_FwkKazeiData = zaiFwkazei.GetKazeiKbnList(Me.UserContext,
                                                Me.m_ShiwakeInputBaseDataHolder.KazeiKbn,
                                                Info.JigyobunruiKbn,
                                                Info.KazeiKbn,
                                                "0",
                                                m_GetsujiSelectorKiKbn,
                                                New Data.ZaiFwInvalidKazeiKbnUseSettingData)
  End Sub
#Region "消費税区分等取得"
  ''' <summary>
  ''' Reloads the tax-category list, the tax-rate list and the billing categories, in that order.
  ''' UpdateSeikyuKbnData is called with no date, so it falls back to ValidDate.
  ''' </summary>
  Private Sub GetSyouhizeiKbn()
    GetKazeiKbn()
    GetZeiritsuList()
    UpdateSeikyuKbnData()
  End Sub
#End Region
#End Region

#Region "税率関連"

#Region "税率一覧データの更新"


  Public Sub UpdateZeiritsuData()
    ' Skipped before load, and also when the holder has no tax-rate selection to pass to the
    ' gateway.
    If Me.m_IsLoaded = False Then
      Exit Sub
    End If
    If Me.m_ShiwakeInputBaseDataHolder.Zeiritsu Is Nothing Then
      Exit Sub
    End If

    GetZeiritsuList()
  End Sub
#End Region

#Region " 6. 消費税区分一覧の読込み "
  Private Sub GetZeiritsuList()
    ' The comparison is an exact match on the form's Name. Only that one form uses GetZeiritsuList
    ' with 0. Every other form uses GetZeiritsuListUnknownTax with the basic-info
    ' UseBeforeTermNewTax flag and True.
    If Me.Name = "frmZaiMsShiwakeJishoZaimu2Input" Then
      m_FwkZeiritsuData = New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwShohizeiKbnLogicGW() _
                            .GetZeiritsuList(Me.UserContext _
                                             , Me.m_ShiwakeInputBaseDataHolder.Zeiritsu _
                                             , 0 _
                                             , Me.ValidDate)
    Else
      m_FwkZeiritsuData = New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwShohizeiKbnLogicGW() _
              .GetZeiritsuListUnknownTax(Me.UserContext _
                                         , Me.m_ShiwakeInputBaseDataHolder.Zeiritsu _
                                         , Me.BasicInfoData.M_ZaiBasicInfo(0).UseBeforeTermNewTax _
                                         , Me.ValidDate _
                                         , True)
    End If
  End Sub
#End Region

#End Region

#Region "課税区分一覧データの更新"
  Public Sub UpdateKazeiData()
    ' Refreshes only the tax-category list. Tax rates and billing categories are left untouched.
    If Me.m_IsLoaded = False Then
      Exit Sub
    End If
    GetKazeiKbn()
  End Sub

#End Region

#Region "請求区分一覧データの更新"
  Public Sub UpdateSeikyuKbnData(Optional ByVal targetDate As Nullable(Of Date) = Nothing)
    ' A date at or before the cutoff constructed here is treated as absent. The gateway then
    ' receives ValidDate instead, as does a call with no argument.
    If targetDate IsNot Nothing Then
      If targetDate <= New Date(1900, 1, 1) Then
        targetDate = Nothing
      End If
    End If
    _SeikyuKbnData = seikyuKbnLogicGW.GetSeikyuKbn(UserContext,
                                                                    If(targetDate, ValidDate),
                                                                    BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide,
                                                                    BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu
                                                                    )
  End Sub


  Public Sub GetShiwakeJishoSeikyuKbnData()
    ' Writes to the same _SeikyuKbnData as UpdateSeikyuKbnData, so whichever of the two runs last
    ' decides the billing list. Here the date comes from the advisory client's first fiscal year
    ' and the ZenkiOrToki tax-rate date.
    _SeikyuKbnData = seikyuKbnLogicGW.GetSeikyuKbnMaster(Me.UserContext,
                                                         Me.UserContext.Komonsaki.FromJigyoNendo,
                                                         ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, ZaiFwConst.KiKbn.ZenkiOrToki),
                                                         Me.BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide,
                                                         Me.BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)
  End Sub
#End Region

#Region "ガイドクローン関連"
  ''' <summary>
  ''' ガイドの実体を競合なく編集できるように先にすべてのガイドを削除します。
  ''' </summary>
  ''' <remarks></remarks>
  Public Sub ReleaseImplantGuideInstance()
    ' Detaches every holder guide from the panel, including FurikaeJishoGuideControl.
    ' ControlCollection.Remove does nothing for a control that is not a child or is Nothing, so
    ' removing guides that were never added is harmless.
    Me.pnlBaseImplantGuide.Controls.Remove(Me.m_ShiwakeInputBaseDataHolder.KamokuGuideControl)
    Me.pnlBaseImplantGuide.Controls.Remove(Me.m_ShiwakeInputBaseDataHolder.HojoGuideControl)
    Me.pnlBaseImplantGuide.Controls.Remove(Me.m_ShiwakeInputBaseDataHolder.ShohizeiGuideControl)
    Me.pnlBaseImplantGuide.Controls.Remove(Me.m_ShiwakeInputBaseDataHolder.BumonGuideControl)
    Me.pnlBaseImplantGuide.Controls.Remove(Me.m_ShiwakeInputBaseDataHolder.RensoTekiyoGuideControl)
    Me.pnlBaseImplantGuide.Controls.Remove(Me.m_ShiwakeInputBaseDataHolder.KeyTekiyoGuideControl)
    Me.pnlBaseImplantGuide.Controls.Remove(Me.m_ShiwakeInputBaseDataHolder.CodeTekiyoGuideControl)
    Me.pnlBaseImplantGuide.Controls.Remove(Me.m_ShiwakeInputBaseDataHolder.TorihikisakiGuideControl)
    Me.pnlBaseImplantGuide.Controls.Remove(Me.m_ShiwakeInputBaseDataHolder.TannitsuJishoGuideControl)
    Me.pnlBaseImplantGuide.Controls.Remove(Me.m_ShiwakeInputBaseDataHolder.FurikaeJishoGuideControl)
    Me.pnlBaseImplantGuide.Controls.Remove(Me.m_ShiwakeInputBaseDataHolder.ShiwakeStackerGuideControl)
  End Sub

  ''' <summary>
  ''' ガイドの状態はバックアップしておき、切り換え後も継続して動作できるようにする
  ''' </summary>
  ''' <remarks></remarks>
  Public Sub ProtectGuideState()
    ' Saves the guide-area flag and the active guide. The active guide's target control and backup
    ' data are saved only when a guide is active.
    Me.backupGuideData.UseImplantGuideArea = Me.UseImplantGuideArea
    Me.backupGuideData.CurrentImplantGuide = Me.CurrentImplantGuide
    If Me.CurrentImplantGuide IsNot Nothing Then
      Me.backupGuideData.CurrentImplantGuideTargetControl = Me.CurrentImplantGuide.TargetControl
      Me.backupGuideData.CurrentImplantGuideBackUpData = Me.CurrentImplantGuide.BackupData
    End If
    ' Only the form named frmZaiSwSuitochoInput copies the single-journal guide's selected
    ' account, sub-account and department IDs. It skips the copy when that guide is the active one
    ' and the guide area is in use. In every other case the three IDs are set to −1.
    If Not (TypeOf Me.CurrentImplantGuide Is ZaiFwImplantGuideTannitsuJisho AndAlso Me.backupGuideData.UseImplantGuideArea = True) AndAlso Me.Name = "frmZaiSwSuitochoInput" Then
      Me.backupGuideData.SuitochoTanitsuJishoBackupData.SelectJishoDataKamokuNaibuID = Me.TannitsuJishoGuide.SelectJishoDataKamokuNaibuID
      Me.backupGuideData.SuitochoTanitsuJishoBackupData.SelectJishoDataHojoNaibuID = Me.TannitsuJishoGuide.SelectJishoDataHojoNaibuID
      Me.backupGuideData.SuitochoTanitsuJishoBackupData.SelectJishoDataBumonNaibuID = Me.TannitsuJishoGuide.SelectJishoDataBumonNaibuID
    Else
      Me.backupGuideData.SuitochoTanitsuJishoBackupData.SelectJishoDataKamokuNaibuID = -1
      Me.backupGuideData.SuitochoTanitsuJishoBackupData.SelectJishoDataHojoNaibuID = -1
      Me.backupGuideData.SuitochoTanitsuJishoBackupData.SelectJishoDataBumonNaibuID = -1
    End If
  End Sub

#End Region
  ''' <summary>現在の画面サイズを求めます</summary>
  Public Function GetExpansionType() As Integer
    ' Returns the size currently stored by SizeChangeController, unchanged.
    Return SizeChangeController.LoadFontSize()
  End Function
  ''' <summary>
  ''' ガイドに対応するガイドの実体を再構築します
  ''' </summary>
  ''' <remarks></remarks>
  Public Sub ReAssignmentGuide()
    ' Runs only after ReBuildGuideControl has reused existing guides. The flag is cleared once
    ' ReBuildGuide(True) returns, so repeated calls rebuild only once.
    If Me.isNoGuide Then
      Me.ReBuildGuide(True)
      Me.isNoGuide = False
    End If
  End Sub

#Region "摘要文字位置取得"
  ''' <summary>
  ''' XX年X8条X号等被合併会社等からの資産の分割会社への移転に係る消費税等の税込額を追加
  ''' </summary>
  ''' <param name="ctlTekiyo">摘要テキストエディタオブジェクト</param>
  ''' <param name="kazeiKbn">課税区分コード</param>
  ''' <param name="aiteKazeiKbn">相手科目課税区分コード</param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Protected Function AddTokuteiKazeiShiireToTokiyo(ByVal ctlTekiyo As ZaiFwSwTekiyoTextEditor _
                                                   , ByVal kazeiKbn As Integer _
                                                   , ByVal aiteKazeiKbn As Integer) As Boolean
    Dim retValue As Boolean = False
    ' The caret position is tracked only while the text box has focus. Otherwise selectPos stays
    ' −1 and no caret adjustment is done.
    Dim isFocus As Boolean = ctlTekiyo.txtTekiyo.Focused
    Dim kbn As Integer
    Dim aiteKbn As Integer
    '選択カーソル位置
    Dim selectPos As Integer = -1
    If isFocus Then
      selectPos = ctlTekiyo.txtTekiyo.SelectionStart
    End If
    ' Each tax category maps to token type 1, 2 or 0 through GetTokuteiKazeiShiireType. Both this
    ' row's category and the opposite account's category are checked.
    kbn = GetTokuteiKazeiShiireType(kazeiKbn)
    aiteKbn = GetTokuteiKazeiShiireType(aiteKazeiKbn)

    Dim tekiyoStr As String = ctlTekiyo.Text
    'まず、既存の文字列を削除
    For I As Integer = 1 To 2
      Dim text As String = Me.tokuteiText1(I) + Me.tokuteiText2(I)
      If tekiyoStr.IndexOf(text) > -1 Then
        '該当行に対し、自科目区分と相手科目区分の両方に該当しなかった場合は削除する。
        If kbn <> I AndAlso aiteKbn <> I Then
          '（自科目・相手科目にマッチしないトークンが先頭にある場合）削除
          If isFocus Then
            Dim startP As Integer = 0
            Dim findP As Integer
            Dim length As Integer = Len(text)
            Dim delCnt As Integer = 0
            ' Every occurrence before the caret shifts it left. If the caret sits inside a token,
            ' it moves to the token's start. For example, with a 4-character token at 0, caret 10
            ' becomes 6 and caret 2 becomes 0.
            While True
              findP = tekiyoStr.IndexOf(text, startP)
              If findP <> -1 Then
                '取り除くよりも後ろAndキャレットがそれより前 〜 キャレットを再配置
                If findP < selectPos Then
                  If selectPos >= findP AndAlso selectPos <= findP + length Then
                    'キャレットがトークン上にある場合はカット分カーソルを調整
                    delCnt += selectPos - findP
                  Else
                    delCnt += length
                  End If
                End If
                startP = findP + length

              Else
                Exit While
              End If
            End While
            selectPos = selectPos - delCnt
          End If
          tekiyoStr = tekiyoStr.Replace(text, "")
          retValue = True
        ElseIf kbn = I Then
          kbn = 0
        End If
      End If
    Next

    ' A token is added only when tokuteiText1 is absent. Type 1 is always added. Type 2 is added
    ' only if the byte length is at most tekiyoMaxLength − 3. When nothing is added, kbn is set to
    ' 0, and the text is still re-flowed if a token was removed.
    If kbn <> 0 AndAlso tekiyoStr.IndexOf(Me.tokuteiText1(kbn)) = -1 Then
      '追加の必要がある場合判定
      '区分2の場合は摘要最大長-3バイト以下の場合となっている為
      If kbn = 1 OrElse (kbn = 2 AndAlso ZaiFwUIUtil.LenB(tekiyoStr) <= tekiyoMaxLength - 3) Then
        retValue = True
      Else
        kbn = 0
      End If
    Else
      kbn = 0
    End If

    If retValue Then
      '摘要の頭に追加する
      Dim tekiyoList() As String
      Select Case kbn
        Case 1
          ' Type 1 goes at the front and moves the caret right by a fixed 4 (caret 5 becomes 9).
          ' Type 2 goes at the end, and the caret is left where it was.
          tekiyoList = StringDivide(tokuteiText1(kbn) + tokuteiText2(kbn) + tekiyoStr, 2, Me.tekiyoMaxLength)
          If isFocus Then
            selectPos += 4
          End If
        Case 2
          tekiyoList = StringDivide(tekiyoStr + Me.tokuteiText1(kbn) + tokuteiText2(kbn), 2, Me.tekiyoMaxLength)
        Case Else
          tekiyoList = StringDivide(tekiyoStr, 2, Me.tekiyoMaxLength)
      End Select
      '1行目
      If tekiyoStr.IndexOf(vbNewLine) = -1 Then
        ctlTekiyo.Text = tekiyoList(0)
      Else
        If ZaiFwUIUtil.LenB(tekiyoList(0)) > Me.tekiyoMaxLength / 2 Then
          ctlTekiyo.Text = tekiyoList(0)
          If isFocus Then
            ' When the newline is dropped, the caret moves left by the newline's length to stay on
            ' the same character.
            selectPos = selectPos - Len(vbNewLine)
          End If
        Else
          ctlTekiyo.Text = tekiyoList(0) + vbNewLine
        End If
      End If
      '2行目
      ctlTekiyo.Text += MidB(tekiyoList(1), 1, CInt(Me.tekiyoMaxLength / 2))

      If isFocus Then
        ctlTekiyo.txtTekiyo.SelectionStart = selectPos
      End If
    End If
    Return retValue
  End Function

  Private Function GetTokuteiKazeiShiireType(ByVal kazeiKbn As Integer) As Integer
    ' 42, 43, 52, 53, 62 and 63 map to type 1. 44, 54 and 64 map to type 2. Any other code,
    ' including 0, maps to 0, which means no token.
    Select Case kazeiKbn
      Case 42 _
        , 43 _
        , 52 _
        , 53 _
        , 62 _
        , 63
        Return 1
      Case 44 _
         , 54 _
         , 64
        Return 2
      Case Else
        Return 0

    End Select


  End Function


#End Region


  ''' <summary>
  ''' アクティブな状態でフォームにたくさんのメッセージボックスを表示させないようにする
  ''' </summary>
  ''' <param name="MessageID">メッセージのID</param>
  ''' <param name="TargetControl">遅延評価のためのメッセージを表示した後にフォーカスを当てるコントロール</param>
  ''' <remarks></remarks>
  Protected Sub ReserveShowMessage(ByVal MessageID As String, ByVal TargetControl As Control)
    ' BeginInvoke posts the call to the UI message queue and returns at once. The message appears
    ' and focus moves only after the current event handling has finished.
    Me.BeginInvoke(New InvokeMessageDelegate(AddressOf InvokeMessageShow), MessageID, TargetControl)
  End Sub
  ''' <summary>'メッセージダイアログの表示と、フォーカスセットを担うサブルーチン
  ''' </summary>
  ''' <param name="MessageID">メッセージのID</param>
  ''' <param name="TargetControl">遅延評価のためのメッセージを表示した後にフォーカスを当てるコントロール</param>
  ''' <remarks></remarks>
  Private Sub InvokeMessageShow(ByVal MessageID As String, ByVal TargetControl As Control)
    ' Only the message ID is used. Every replacement argument is an empty string.
    Framework.UI.UIUtil.ShowMessage(Me.UserContext, MessageID, "", "", "", "", "", "")
    If TargetControl IsNot Nothing Then
      TargetControl.Focus()
    End If
  End Sub
  Private Sub frmZaiFwShiwakeInputBase_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
    ' Re-fits the list and guides each time the form is activated, using the row heights last
    ' stored by SetSplitter. Before load it returns immediately.
    SheetSizeSetting()
  End Sub

End Class
