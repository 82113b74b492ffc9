<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFtMappingAccountInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Private WithEvents dgdAccountMapping As Framework.UI.JalnorexMultiRowSheetEx
    Private WithEvents gpbWalletMapping As Framework.UI.JalnorexGroupBox
    Private WithEvents uclWalletKamokuHojo As Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Private WithEvents guiHojo As Fw.UI.frmZaiFwHojoKamokuGuide
    Friend WithEvents lblWalletMappingInfo As System.Windows.Forms.Label
    Private WithEvents guiKamoku As Fw.UI.frmZaiFwKamokuGuide

    ''' <summary>
    ''' デザイナーのサポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディターで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim dstSheetToolTip1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFtMappingAccountInput))
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.guiKamoku = New Fw.UI.frmZaiFwKamokuGuide()
        Me.dgdAccountMapping = New Framework.UI.JalnorexMultiRowSheetEx()
        Me.gpbWalletMapping = New Framework.UI.JalnorexGroupBox()
        Me.lblWalletMappingInfo = New System.Windows.Forms.Label()
        Me.uclWalletKamokuHojo = New Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.guiHojo = New Fw.UI.frmZaiFwHojoKamokuGuide()
        CType(Me.dgdAccountMapping, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbWalletMapping, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbWalletMapping.SuspendLayout()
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
        Me.uclBaseFunction.F10KeyText = "確認"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.TabIndex = 5
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 4
        '
        'guiKamoku
        '
        Me.guiKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKamoku.GuideData = Nothing
        Me.guiKamoku.GuideFormType = Nothing
        Me.guiKamoku.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.TopLeft
        Me.guiKamoku.GuidePositionID = Nothing
        Me.guiKamoku.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKamoku.IsUseGuideFormPositionConfig = False
        Me.guiKamoku.ParentForm = Me
        Me.guiKamoku.TargetMRowSheet = Me.dgdAccountMapping
        Me.guiKamoku.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKamoku.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(CType(0, Short), CType(0, Short))
        Me.guiKamoku.UserContext = Nothing
        '
        'dgdAccountMapping
        '
        Me.dgdAccountMapping.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdAccountMapping.AutoScroll = True
        Me.dgdAccountMapping.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdAccountMapping.ColumnHeaders.Highlight = False
        Me.dgdAccountMapping.CustomToolTipInfo = dstSheetToolTip1
        Me.dgdAccountMapping.Data = CType(resources.GetObject("dgdAccountMapping.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdAccountMapping.EditType = GrapeCity.Win.ElTabelle.EditType.Touchtype
        Me.dgdAccountMapping.EvenBackColor = System.Drawing.Color.LightCyan
        Me.dgdAccountMapping.ExitOnArrows = True
        Me.dgdAccountMapping.HelpKind = Framework.Data.FwkConst.MultiRowSheetHelpKind.MultiRowSheet
        Me.dgdAccountMapping.HighlightColor = System.Drawing.Color.SeaShell
        Me.dgdAccountMapping.HighlightEditText = True
        Me.dgdAccountMapping.InvaridF4 = False
        Me.dgdAccountMapping.KeepHighlighted = False
        Me.dgdAccountMapping.Location = New System.Drawing.Point(92, 62)
        Me.dgdAccountMapping.MaxMRows = 1
        Me.dgdAccountMapping.MinimumSize = New System.Drawing.Size(804, 38)
        Me.dgdAccountMapping.MouseWheelAction = GrapeCity.Win.ElTabelle.MouseWheelAction.Scroll
        Me.dgdAccountMapping.Name = "dgdAccountMapping"
        Me.dgdAccountMapping.RowFooters.MaxMFooters = 1
        Me.dgdAccountMapping.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdAccountMapping.RowHeaders.Highlight = False
        Me.dgdAccountMapping.RowHeaders.MaxMHeaders = 1
        Me.dgdAccountMapping.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdAccountMapping.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.All
        Me.dgdAccountMapping.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.All
        Me.dgdAccountMapping.Size = New System.Drawing.Size(804, 421)
        Me.dgdAccountMapping.TabIndex = 1
        Me.dgdAccountMapping.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdAccountMapping.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.VariableRowHeight
        Me.dgdAccountMapping.VScrollUnit = GrapeCity.Win.ElTabelle.VScrollUnit.MCell
        '
        'gpbWalletMapping
        '
        Me.gpbWalletMapping.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gpbWalletMapping.Controls.Add(Me.lblWalletMappingInfo)
        Me.gpbWalletMapping.Controls.Add(Me.uclWalletKamokuHojo)
        Me.gpbWalletMapping.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbWalletMapping.HeaderAppearance = appearance1
        Me.gpbWalletMapping.Location = New System.Drawing.Point(92, 489)
        Me.gpbWalletMapping.Name = "gpbWalletMapping"
        Me.gpbWalletMapping.Size = New System.Drawing.Size(515, 52)
        Me.gpbWalletMapping.TabIndex = 2
        Me.gpbWalletMapping.Text = "現金科目の指定"
        '
        'lblWalletMappingInfo
        '
        Me.lblWalletMappingInfo.AutoSize = True
        Me.lblWalletMappingInfo.Location = New System.Drawing.Point(119, 24)
        Me.lblWalletMappingInfo.Name = "lblWalletMappingInfo"
        Me.lblWalletMappingInfo.Size = New System.Drawing.Size(384, 15)
        Me.lblWalletMappingInfo.TabIndex = 2
        Me.lblWalletMappingInfo.Text = "※仕訳作成時に使用する現金科目のコードを設定してください。"
        '
        'uclWalletKamokuHojo
        '
        Me.uclWalletKamokuHojo.HojoGuideData = Nothing
        Me.uclWalletKamokuHojo.HojoModified = False
        Me.uclWalletKamokuHojo.IsGenkinOnlyFlg = True
        Me.uclWalletKamokuHojo.IsHiddenCodePlaceholder = False
        Me.uclWalletKamokuHojo.KamokuGuideData = Nothing
        Me.uclWalletKamokuHojo.KamokuModified = False
        Me.uclWalletKamokuHojo.Location = New System.Drawing.Point(17, 22)
        Me.uclWalletKamokuHojo.Name = "uclWalletKamokuHojo"
        Me.uclWalletKamokuHojo.Size = New System.Drawing.Size(96, 20)
        Me.uclWalletKamokuHojo.TabIndex = 1
        '
        'guiHojo
        '
        Me.guiHojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiHojo.GuideData = Nothing
        Me.guiHojo.GuideFormType = Nothing
        Me.guiHojo.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.TopLeft
        Me.guiHojo.GuidePositionID = Nothing
        Me.guiHojo.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiHojo.IsUseGuideFormPositionConfig = False
        Me.guiHojo.ParentForm = Me
        Me.guiHojo.TargetMRowSheet = Me.dgdAccountMapping
        Me.guiHojo.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiHojo.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(CType(0, Short), CType(0, Short))
        Me.guiHojo.UserContext = Nothing
        '
        'frmZaiFtMappingAccountInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbWalletMapping)
        Me.Controls.Add(Me.dgdAccountMapping)
        Me.Name = "frmZaiFtMappingAccountInput"
        Me.Text = "金融機関マッピング設定"
        Me.UseProgress = True
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.dgdAccountMapping, 0)
        Me.Controls.SetChildIndex(Me.gpbWalletMapping, 0)
        CType(Me.dgdAccountMapping, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbWalletMapping, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbWalletMapping.ResumeLayout(False)
        Me.gpbWalletMapping.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
