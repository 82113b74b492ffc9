' Lays out a mapping-entry form: an account field with a name label, an in/out combo whose items
' carry values "1" and "2", and a one-row-per-record checkbox sheet. The kamoku, hojo, bumon and
' kazei guides are each bound to that same sheet, so every guide's lookups land in its cells.
' InitializeComponent wraps the sheet and combo setup in BeginInit/EndInit and suspends layout
' until all controls are placed. Three private properties read the first basic-info row, tax
' status as of yokkiToDate, and a data-type code derived from IsCredit.
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.UiBase
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Partial Public Class frmZaiFtMappingBankFileInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region " クラス変数 "

#End Region

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim CustomTooltipInfo1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFtMappingBankFileInput))
        Dim TextAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim IsInvalideKazeiKbnUseSetting3 As Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData = New Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData()
        Me.guiKamoku = New Zai.Fw.UI.frmZaiFwKamokuGuide()
        Me.dgdKamokuMapping = New Framework.UI.JalnorexMultiRowSheetEx()
        Me.guiHojo = New Zai.Fw.UI.frmZaiFwHojoKamokuGuide()
        Me.guiBumon = New Zai.Fw.UI.frmZaiFwBumonGuide()
        Me.cboInOutKbn = New Framework.UI.JalnorexComboEditor()
        Me.lblInOutKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblAccountKamokuHojo = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclAccountKamokuHojo = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.lblKamokuHyojiName = New Framework.UI.JalnorexLabel()
        Me.guiKazei = New Zai.Fw.UI.frmZaiFwKazeiKbnGuide()
        CType(Me.dgdKamokuMapping, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboInOutKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認"
        Me.uclBaseFunction.F2KeyText = "上へ"
        Me.uclBaseFunction.F3KeyText = "下へ"
        Me.uclBaseFunction.F4Enabled = True
        Me.uclBaseFunction.F4KeyText = "ガイド" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示"
        Me.uclBaseFunction.F6KeyText = "行追加"
        Me.uclBaseFunction.F7KeyText = "行挿入"
        Me.uclBaseFunction.F8KeyText = "行削除"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.TabIndex = 5
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 2
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.FixGuideString = resources.GetString("uclBaseFixGuide.FixGuideString")
        Me.uclBaseFixGuide.TabIndex = 0
        '
        'guiKamoku
        '
        Me.guiKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKamoku.GuideData = Nothing
        Me.guiKamoku.GuideFormType = Nothing
        Me.guiKamoku.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.NotSet
        Me.guiKamoku.GuidePositionID = Nothing
        Me.guiKamoku.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKamoku.IsUseGuideFormPositionConfig = False
        Me.guiKamoku.ParentForm = Me
        Me.guiKamoku.TargetMRowSheet = Me.dgdKamokuMapping
        Me.guiKamoku.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKamoku.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKamoku.UserContext = Nothing
        '
        'dgdKamokuMapping
        '
        Me.dgdKamokuMapping.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKamokuMapping.AutoScroll = True
        Me.dgdKamokuMapping.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdKamokuMapping.ColumnHeaders.Highlight = False
        Me.dgdKamokuMapping.CustomToolTipInfo = CustomTooltipInfo1
        Me.dgdKamokuMapping.Data = CType(resources.GetObject("dgdKamokuMapping.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdKamokuMapping.EditType = GrapeCity.Win.ElTabelle.EditType.SingleClick
        Me.dgdKamokuMapping.EvenBackColor = System.Drawing.Color.LightCyan
        Me.dgdKamokuMapping.ExitOnArrows = True
        Me.dgdKamokuMapping.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.UseCodeKbn
        Me.dgdKamokuMapping.HighlightColor = System.Drawing.Color.SeaShell
        Me.dgdKamokuMapping.HighlightEditText = True
        Me.dgdKamokuMapping.KeepHighlighted = False
        Me.dgdKamokuMapping.Location = New System.Drawing.Point(83, 104)
        Me.dgdKamokuMapping.MaxMRows = 1
        Me.dgdKamokuMapping.Name = "dgdKamokuMapping"
        Me.dgdKamokuMapping.RowFooters.MaxMFooters = 1
        Me.dgdKamokuMapping.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdKamokuMapping.RowHeaders.Highlight = False
        Me.dgdKamokuMapping.RowHeaders.MaxMHeaders = 1
        Me.dgdKamokuMapping.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKamokuMapping.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.DataAreaOnly
        Me.dgdKamokuMapping.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.RowSelection
        Me.dgdKamokuMapping.Size = New System.Drawing.Size(814, 451)
        Me.dgdKamokuMapping.TabIndex = 2
        Me.dgdKamokuMapping.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdKamokuMapping.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.CheckBox
        Me.dgdKamokuMapping.VScrollUnit = GrapeCity.Win.ElTabelle.VScrollUnit.MRow
        '
        'guiHojo
        '
        Me.guiHojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiHojo.GuideData = Nothing
        Me.guiHojo.GuideFormType = Nothing
        Me.guiHojo.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.NotSet
        Me.guiHojo.GuidePositionID = Nothing
        Me.guiHojo.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiHojo.IsUseGuideFormPositionConfig = False
        Me.guiHojo.ParentForm = Me
        Me.guiHojo.TargetMRowSheet = Me.dgdKamokuMapping
        Me.guiHojo.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiHojo.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiHojo.UserContext = Nothing
        '
        'guiBumon
        '
        Me.guiBumon.BumonLevel = 0
        Me.guiBumon.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiBumon.GuideData = Nothing
        Me.guiBumon.GuideFormType = Nothing
        Me.guiBumon.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.NotSet
        Me.guiBumon.GuidePositionID = Nothing
        Me.guiBumon.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiBumon.IsNinniShukeisaki = False
        Me.guiBumon.IsUseGuideFormPositionConfig = False
        Me.guiBumon.ParentForm = Me
        Me.guiBumon.TargetMRowSheet = Me.dgdKamokuMapping
        Me.guiBumon.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiBumon.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiBumon.UserContext = Nothing
        '
        'cboInOutKbn
        '
        Me.cboInOutKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInOutKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboInOutKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboInOutKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "入金", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "出金", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboInOutKbn.Location = New System.Drawing.Point(166, 78)
        Me.cboInOutKbn.MaxDropDownItems = 15
        Me.cboInOutKbn.Name = "cboInOutKbn"
        Me.cboInOutKbn.SelectedItem = New GrapeCity.Win.Input.ComboItem(0, Nothing, "入金", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)
        Me.cboInOutKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.cboInOutKbn.Size = New System.Drawing.Size(115, 20)
        Me.cboInOutKbn.TabIndex = 1
        Me.cboInOutKbn.Value = "入金"
        '
        'lblInOutKbn
        '
        Me.lblInOutKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInOutKbn.Location = New System.Drawing.Point(83, 78)
        Me.lblInOutKbn.Name = "lblInOutKbn"
        Me.lblInOutKbn.Size = New System.Drawing.Size(77, 20)
        Me.lblInOutKbn.TabIndex = 63
        Me.lblInOutKbn.TabStop = False
        Me.lblInOutKbn.Text = "入出金"
        '
        'lblAccountKamokuHojo
        '
        Me.lblAccountKamokuHojo.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAccountKamokuHojo.Location = New System.Drawing.Point(83, 52)
        Me.lblAccountKamokuHojo.Name = "lblAccountKamokuHojo"
        Me.lblAccountKamokuHojo.Size = New System.Drawing.Size(77, 20)
        Me.lblAccountKamokuHojo.TabIndex = 64
        Me.lblAccountKamokuHojo.TabStop = False
        Me.lblAccountKamokuHojo.Text = "口座科目"
        '
        'uclAccountKamokuHojo
        '
        Me.uclAccountKamokuHojo.HojoGuideData = Nothing
        Me.uclAccountKamokuHojo.HojoModified = False
        Me.uclAccountKamokuHojo.IsHiddenCodePlaceholder = False
        Me.uclAccountKamokuHojo.KamokuGuideData = Nothing
        Me.uclAccountKamokuHojo.KamokuModified = False
        Me.uclAccountKamokuHojo.Location = New System.Drawing.Point(166, 52)
        Me.uclAccountKamokuHojo.Name = "uclAccountKamokuHojo"
        Me.uclAccountKamokuHojo.Size = New System.Drawing.Size(96, 20)
        Me.uclAccountKamokuHojo.TabIndex = 0
        '
        'lblKamokuHyojiName
        '
        TextAppearance.TextVAlignAsString = "Middle"
        Me.lblKamokuHyojiName.Appearance = TextAppearance
        Me.lblKamokuHyojiName.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamokuHyojiName.Location = New System.Drawing.Point(278, 52)
        Me.lblKamokuHyojiName.Name = "lblKamokuHyojiName"
        Me.lblKamokuHyojiName.Size = New System.Drawing.Size(184, 20)
        Me.lblKamokuHyojiName.TabIndex = 76
        '
        'guiKazei
        '
        Me.guiKazei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKazei.GuideData = Nothing
        Me.guiKazei.GuideFormType = Nothing
        Me.guiKazei.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.NotSet
        Me.guiKazei.GuidePositionID = Nothing
        Me.guiKazei.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKazei.GuideType = "0"
        IsInvalideKazeiKbnUseSetting3.Code = 0
        IsInvalideKazeiKbnUseSetting3.IsUseVer27_0 = False
        IsInvalideKazeiKbnUseSetting3.IsUseVer27_2 = False
        IsInvalideKazeiKbnUseSetting3.Message = Nothing
        Me.guiKazei.IsInvalidKazeiKbnUse = IsInvalideKazeiKbnUseSetting3
        Me.guiKazei.IsUseGuideFormPositionConfig = False
        Me.guiKazei.KazeiType = Nothing
        Me.guiKazei.KiKbn = Zai.Fw.Data.ZaiFwConst.KiKbn.Zenki
        Me.guiKazei.ParentForm = Me
        Me.guiKazei.TargetMRowSheet = Me.dgdKamokuMapping
        Me.guiKazei.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKazei.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKazei.UserContext = Nothing
        '
        'frmZaiFtMappingBankFileInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblKamokuHyojiName)
        Me.Controls.Add(Me.uclAccountKamokuHojo)
        Me.Controls.Add(Me.lblAccountKamokuHojo)
        Me.Controls.Add(Me.cboInOutKbn)
        Me.Controls.Add(Me.lblInOutKbn)
        Me.Controls.Add(Me.dgdKamokuMapping)
        Me.Name = "frmZaiFtMappingBankFileInput"
        Me.Text = "科目マッピング設定"
        '
        'Controls
        '
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.dgdKamokuMapping, 0)
        Me.Controls.SetChildIndex(Me.lblInOutKbn, 0)
        Me.Controls.SetChildIndex(Me.cboInOutKbn, 0)
        Me.Controls.SetChildIndex(Me.lblAccountKamokuHojo, 0)
        Me.Controls.SetChildIndex(Me.uclAccountKamokuHojo, 0)
        Me.Controls.SetChildIndex(Me.lblKamokuHyojiName, 0)
        CType(Me.dgdKamokuMapping, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboInOutKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#Region " プロパティ "
    ''' <summary>
    ''' 基本情報行データを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property BasicInfoRow As Zai.Fw.Data.ZaiBasicInfoData.M_ZaiBasicInfoRow
        Get
            ' Only the first row is read, so basicInfo must be loaded with at least one row before
            ' this is used, or it throws.
            Return basicInfo.M_ZaiBasicInfo(0)
        End Get
    End Property

    ''' <summary>
    ''' 消費税が有効か否かを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property IsShohizeiEnable As Boolean
        Get
            ' The tax setting is taken as of yokkiToDate, so change that date before reading this.
            ' An exempt setting means tax is off.
            Return Not _shohizeiSetting.GetShohizeiSetting(yokkiToDate).IsMenzei
        End Get
    End Property

    ''' <summary>
    ''' データタイプを返すプロパティ(入金/出金)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property IsDatatype As String
        Get
            ' Credit gives "1" and otherwise "0". These codes differ from the in/out combo's
            ' "1"/"2" values, so one cannot be passed in place of the other.
            If Not IsCredit Then
                ' This is returned whenever IsCredit is False, so the property yields only these
                ' two codes.
                Return "0"
            Else
                ' IsCredit is read on every access, so the code tracks its current value rather
                ' than one fixed at load.
                Return "1"
            End If
        End Get
    End Property

#End Region

End Class
