<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFtMappingBankFileAccountInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFtMappingBankFileAccountInput))
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.guiKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKamokuGuide()
        Me.dgdAccountMapping = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.gpbGenkinMapping = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblGenkinMappingInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclGenkinKamokuHojo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.guiHojo = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwHojoKamokuGuide()
        Me.cboAiteKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.lblAiteKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblSetAccountMappingMessage = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblImportFile = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblImportFileName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlAiteKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlAccountMapping = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        CType(Me.dgdAccountMapping, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbGenkinMapping, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbGenkinMapping.SuspendLayout()
        CType(Me.cboAiteKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAiteKamoku.SuspendLayout()
        Me.pnlAccountMapping.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.TabIndex = 6
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "次へ"
        Me.uclBaseFunction.SF12KeyText = ""
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.TabIndex = 5
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 2
        Me.btnBaseAffirmation.Text = "次へ"
        '
        'guiKamoku
        '
        Me.guiKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKamoku.GuideData = Nothing
        Me.guiKamoku.GuideFormType = Nothing
        Me.guiKamoku.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.EachPosition
        Me.guiKamoku.GuidePositionID = Nothing
        Me.guiKamoku.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKamoku.IsUseGuideFormPositionConfig = False
        Me.guiKamoku.ParentForm = Me
        Me.guiKamoku.TargetMRowSheet = Me.dgdAccountMapping
        Me.guiKamoku.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKamoku.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKamoku.UserContext = Nothing
        '
        'dgdAccountMapping
        '
        Me.dgdAccountMapping.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdAccountMapping.AutoScroll = True
        Me.dgdAccountMapping.ColumnHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdAccountMapping.ColumnHeaders.Highlight = False
        Me.dgdAccountMapping.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdAccountMapping.Data = CType(resources.GetObject("dgdAccountMapping.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdAccountMapping.EditType = GrapeCity.Win.ElTabelle.EditType.WhenFocused
        Me.dgdAccountMapping.EvenBackColor = System.Drawing.Color.LightCyan
        Me.dgdAccountMapping.ExitOnArrows = True
        Me.dgdAccountMapping.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.MRowSheetTemplateHelp
        Me.dgdAccountMapping.HighlightColor = System.Drawing.Color.SeaShell
        Me.dgdAccountMapping.HighlightEditText = True
        Me.dgdAccountMapping.InvaridF4 = False
        Me.dgdAccountMapping.KeepHighlighted = False
        Me.dgdAccountMapping.Location = New System.Drawing.Point(37, 27)
        Me.dgdAccountMapping.MaxMRows = 30
        Me.dgdAccountMapping.MouseWheelAction = GrapeCity.Win.ElTabelle.MouseWheelAction.DisplayAmount
        Me.dgdAccountMapping.Name = "dgdAccountMapping"
        Me.dgdAccountMapping.RowFooters.MaxMFooters = 30
        Me.dgdAccountMapping.RowHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdAccountMapping.RowHeaders.Highlight = False
        Me.dgdAccountMapping.RowHeaders.MaxMHeaders = 30
        Me.dgdAccountMapping.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdAccountMapping.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Horizontal
        Me.dgdAccountMapping.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Range
        Me.dgdAccountMapping.Size = New System.Drawing.Size(778, 301)
        Me.dgdAccountMapping.TabIndex = 1
        Me.dgdAccountMapping.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdAccountMapping.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Standard
        Me.dgdAccountMapping.VScrollUnit = GrapeCity.Win.ElTabelle.VScrollUnit.MultiMRow
        '
        'gpbGenkinMapping
        '
        Me.gpbGenkinMapping.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gpbGenkinMapping.Controls.Add(Me.lblGenkinMappingInfo)
        Me.gpbGenkinMapping.Controls.Add(Me.uclGenkinKamokuHojo)
        Me.gpbGenkinMapping.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance31.ForeColor = System.Drawing.Color.Blue
        Me.gpbGenkinMapping.HeaderAppearance = appearance31
        Me.gpbGenkinMapping.Location = New System.Drawing.Point(76, 474)
        Me.gpbGenkinMapping.Name = "gpbGenkinMapping"
        Me.gpbGenkinMapping.Size = New System.Drawing.Size(524, 52)
        Me.gpbGenkinMapping.TabIndex = 1
        Me.gpbGenkinMapping.Text = "現金科目の指定"
        '
        'lblGenkinMappingInfo
        '
        Me.lblGenkinMappingInfo.AutoSize = True
        Me.lblGenkinMappingInfo.Location = New System.Drawing.Point(119, 24)
        Me.lblGenkinMappingInfo.Name = "lblGenkinMappingInfo"
        Me.lblGenkinMappingInfo.Size = New System.Drawing.Size(394, 17)
        Me.lblGenkinMappingInfo.TabIndex = 2
        Me.lblGenkinMappingInfo.Text = "※仕訳作成時に使用する現金科目のコードを設定してください。"
        '
        'uclGenkinKamokuHojo
        '
        Me.uclGenkinKamokuHojo.HojoGuideData = Nothing
        Me.uclGenkinKamokuHojo.HojoModified = False
        Me.uclGenkinKamokuHojo.IsGenkinOnlyFlg = True
        Me.uclGenkinKamokuHojo.IsHiddenCodePlaceholder = False
        Me.uclGenkinKamokuHojo.KamokuGuideData = Nothing
        Me.uclGenkinKamokuHojo.KamokuModified = False
        Me.uclGenkinKamokuHojo.Location = New System.Drawing.Point(17, 22)
        Me.uclGenkinKamokuHojo.Name = "uclGenkinKamokuHojo"
        Me.uclGenkinKamokuHojo.Size = New System.Drawing.Size(96, 20)
        Me.uclGenkinKamokuHojo.TabIndex = 1
        '
        'guiHojo
        '
        Me.guiHojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiHojo.GuideData = Nothing
        Me.guiHojo.GuideFormType = Nothing
        Me.guiHojo.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.EachPosition
        Me.guiHojo.GuidePositionID = Nothing
        Me.guiHojo.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiHojo.IsUseGuideFormPositionConfig = False
        Me.guiHojo.ParentForm = Me
        Me.guiHojo.TargetMRowSheet = Me.dgdAccountMapping
        Me.guiHojo.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiHojo.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiHojo.UserContext = Nothing
        '
        'cboAiteKamoku
        '
        Me.cboAiteKamoku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Dot
        Me.cboAiteKamoku.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAiteKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboAiteKamoku.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboAiteKamoku.IntegralHeight = False
        Me.cboAiteKamoku.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, CType(Nothing, Object), CType("販売管理費として取り込む", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(Nothing, Object), CType("製造原価として取り込む", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True)})
        Me.cboAiteKamoku.Location = New System.Drawing.Point(299, 1)
        Me.cboAiteKamoku.MaxLength = 20
        Me.cboAiteKamoku.Name = "cboAiteKamoku"
        Me.cboAiteKamoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropUp})
        Me.cboAiteKamoku.Size = New System.Drawing.Size(225, 20)
        Me.cboAiteKamoku.TabIndex = 4
        Me.cboAiteKamoku.Value = ""
        '
        'lblAiteKamoku
        '
        Me.lblAiteKamoku.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAiteKamoku.Location = New System.Drawing.Point(1, 1)
        Me.lblAiteKamoku.Name = "lblAiteKamoku"
        Me.lblAiteKamoku.Size = New System.Drawing.Size(292, 20)
        Me.lblAiteKamoku.TabIndex = 96
        Me.lblAiteKamoku.TabStop = False
        Me.lblAiteKamoku.Text = "相手科目の取込方法を選択してください"
        '
        'lblSetAccountMappingMessage
        '
        Me.lblSetAccountMappingMessage.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSetAccountMappingMessage.Location = New System.Drawing.Point(9, 1)
        Me.lblSetAccountMappingMessage.Name = "lblSetAccountMappingMessage"
        Me.lblSetAccountMappingMessage.Size = New System.Drawing.Size(303, 20)
        Me.lblSetAccountMappingMessage.TabIndex = 96
        Me.lblSetAccountMappingMessage.TabStop = False
        Me.lblSetAccountMappingMessage.Text = "取込データ内の口座に科目を設定してください"
        '
        'lblImportFile
        '
        Me.lblImportFile.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblImportFile.Location = New System.Drawing.Point(12, 37)
        Me.lblImportFile.Name = "lblImportFile"
        Me.lblImportFile.Size = New System.Drawing.Size(104, 24)
        Me.lblImportFile.TabIndex = 97
        Me.lblImportFile.TabStop = False
        Me.lblImportFile.Text = "取込ファイル名"
        '
        'lblImportFileName
        '
        appearance32.TextVAlignAsString = "Middle"
        Me.lblImportFileName.Appearance = appearance32
        Me.lblImportFileName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblImportFileName.Location = New System.Drawing.Point(122, 40)
        Me.lblImportFileName.Name = "lblImportFileName"
        Me.lblImportFileName.Size = New System.Drawing.Size(876, 18)
        Me.lblImportFileName.TabIndex = 98
        '
        'pnlAiteKamoku
        '
        Me.pnlAiteKamoku.Controls.Add(Me.lblAiteKamoku)
        Me.pnlAiteKamoku.Controls.Add(Me.cboAiteKamoku)
        Me.pnlAiteKamoku.Location = New System.Drawing.Point(346, 78)
        Me.pnlAiteKamoku.Name = "pnlAiteKamoku"
        Me.pnlAiteKamoku.Size = New System.Drawing.Size(533, 24)
        Me.pnlAiteKamoku.TabIndex = 3
        '
        'pnlAccountMapping
        '
        Me.pnlAccountMapping.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlAccountMapping.Controls.Add(Me.lblSetAccountMappingMessage)
        Me.pnlAccountMapping.Controls.Add(Me.dgdAccountMapping)
        Me.pnlAccountMapping.Location = New System.Drawing.Point(55, 114)
        Me.pnlAccountMapping.Name = "pnlAccountMapping"
        Me.pnlAccountMapping.Size = New System.Drawing.Size(849, 346)
        Me.pnlAccountMapping.TabIndex = 0
        '
        'frmZaiFtMappingBankFileAccountInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlAccountMapping)
        Me.Controls.Add(Me.lblImportFile)
        Me.Controls.Add(Me.lblImportFileName)
        Me.Controls.Add(Me.gpbGenkinMapping)
        Me.Controls.Add(Me.pnlAiteKamoku)
        Me.Name = "frmZaiFtMappingBankFileAccountInput"
        Me.Text = "口座マッピング設定"
        Me.Controls.SetChildIndex(Me.pnlAiteKamoku, 0)
        Me.Controls.SetChildIndex(Me.gpbGenkinMapping, 0)
        Me.Controls.SetChildIndex(Me.lblImportFileName, 0)
        Me.Controls.SetChildIndex(Me.lblImportFile, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlAccountMapping, 0)
        CType(Me.dgdAccountMapping, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbGenkinMapping, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbGenkinMapping.ResumeLayout(False)
        Me.gpbGenkinMapping.PerformLayout()
        CType(Me.cboAiteKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAiteKamoku.ResumeLayout(False)
        Me.pnlAccountMapping.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents dgdAccountMapping As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Private WithEvents gpbGenkinMapping As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Private WithEvents uclGenkinKamokuHojo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Private WithEvents guiHojo As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwHojoKamokuGuide
    Friend WithEvents lblGenkinMappingInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents cboAiteKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents lblAiteKamoku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblSetAccountMappingMessage As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblImportFile As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblImportFileName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlAccountMapping As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlAiteKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Private WithEvents guiKamoku As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKamokuGuide
End Class
