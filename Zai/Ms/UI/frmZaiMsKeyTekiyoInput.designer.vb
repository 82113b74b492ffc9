Partial Class frmZaiMsKeyTekiyoInput
    Inherits Framework.UI.TreePageBase2

    '''<summary>
    ''' 一覧の最低行数を指定します。
    ''' </summary>
    Private Const GridMinimumRowCount As Integer = 20

    < System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager
        Dim sheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        resources = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsKeyTekiyoInput))
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim sheetToolTipDataCollection2 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        Dim resultData2 As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData = New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData
        Me.lblFrmTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.gpbTekiyoKey = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.dgdTekiyoKey = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtTekiyoKey = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.gpbTekiyoKeyMeisai = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.dgdTekiyoKeyMeisai = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtTekiyoKeyMeisai = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.guiKazeiKbnGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKazeiKbnGuide
        CType(Me.gpbTekiyoKey, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTekiyoKey.SuspendLayout()
        Me.dgdTekiyoKey.SuspendLayout()
        CType(Me.shtTekiyoKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbTekiyoKeyMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTekiyoKeyMeisai.SuspendLayout()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.dgdTekiyoKeyMeisai.SuspendLayout()
        CType(Me.shtTekiyoKeyMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(735, 543)
        Me.btnAffirmation.TabIndex = 4
        '
        'lblFrmTitle
        '
        appearance20.TextVAlignAsString = "Middle"
        Me.lblFrmTitle.Appearance = appearance20
        Me.lblFrmTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFrmTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblFrmTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(136, 20)
        Me.lblFrmTitle.TabIndex = 6
        Me.lblFrmTitle.Text = "キー摘要登録・訂正"
        '
        'gpbTekiyoKey
        '
        Me.gpbTekiyoKey.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gpbTekiyoKey.Controls.Add(Me.dgdTekiyoKey)
        Me.gpbTekiyoKey.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance11.ForeColor = System.Drawing.Color.Blue
        Me.gpbTekiyoKey.HeaderAppearance = appearance11
        Me.gpbTekiyoKey.Location = New System.Drawing.Point(4, 32)
        Me.gpbTekiyoKey.Name = "gpbTekiyoKey"
        Me.gpbTekiyoKey.Size = New System.Drawing.Size(152, 486)
        Me.gpbTekiyoKey.TabIndex = 0
        Me.gpbTekiyoKey.Text = "一覧"
        '
        'dgdTekiyoKey
        '
        Me.dgdTekiyoKey.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdTekiyoKey.Controls.Add(Me.shtTekiyoKey)
        Me.dgdTekiyoKey.Location = New System.Drawing.Point(8, 40)
        Me.dgdTekiyoKey.Name = "dgdTekiyoKey"
        Me.dgdTekiyoKey.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdTekiyoKey.ShowTabs = False
        Me.dgdTekiyoKey.Size = New System.Drawing.Size(139, 420)
        Me.dgdTekiyoKey.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdTekiyoKey.TabIndex = 0
        Me.dgdTekiyoKey.TabStyle = GrapeCity.Win.ElTabelle.TabStyle.ExcelOffice2007
        '
        'shtTekiyoKey
        '
        Me.shtTekiyoKey.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtTekiyoKey.CustomToolTipInfo = sheetToolTipDataCollection1
        Me.shtTekiyoKey.Data = CType(resources.GetObject("shtTekiyoKey.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtTekiyoKey.HelpKind = Framework.Data.FwkConst.SheetHelpKind.OnlyTitle
        Me.shtTekiyoKey.HoldBackColor = System.Drawing.Color.Empty
        Me.shtTekiyoKey.HoldForeColor = System.Drawing.Color.Empty
        Me.shtTekiyoKey.Location = New System.Drawing.Point(2, 2)
        Me.shtTekiyoKey.Name = "shtTekiyoKey"
        Me.shtTekiyoKey.Size = New System.Drawing.Size(118, 416)
        Me.shtTekiyoKey.TabIndex = 0
        Me.shtTekiyoKey.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'gpbTekiyoKeyMeisai
        '
        Me.gpbTekiyoKeyMeisai.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbTekiyoKeyMeisai.Controls.Add(Me.uclCursorIdoSettei)
        Me.gpbTekiyoKeyMeisai.Controls.Add(Me.pnlCursorIdoSettei)
        Me.gpbTekiyoKeyMeisai.Controls.Add(Me.dgdTekiyoKeyMeisai)
        Me.gpbTekiyoKeyMeisai.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance9.ForeColor = System.Drawing.Color.Blue
        Me.gpbTekiyoKeyMeisai.HeaderAppearance = appearance9
        Me.gpbTekiyoKeyMeisai.Location = New System.Drawing.Point(160, 32)
        Me.gpbTekiyoKeyMeisai.MaximumSize = New System.Drawing.Size(987, 99999)
        Me.gpbTekiyoKeyMeisai.Name = "gpbTekiyoKeyMeisai"
        Me.gpbTekiyoKeyMeisai.Size = New System.Drawing.Size(690, 486)
        Me.gpbTekiyoKeyMeisai.TabIndex = 1
        Me.gpbTekiyoKeyMeisai.Text = "キー摘要"
        '
        'uclCursorIdoSettei
        '
        Me.uclCursorIdoSettei.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclCursorIdoSettei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(388, 20)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(128, 16)
        Me.uclCursorIdoSettei.TabIndex = 74
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(512, 18)
        Me.pnlCursorIdoSettei.Name = "pnlCursorIdoSettei"
        Me.pnlCursorIdoSettei.Size = New System.Drawing.Size(168, 20)
        Me.pnlCursorIdoSettei.TabIndex = 0
        '
        'optCursorIdoSettei1
        '
        Me.optCursorIdoSettei1.Location = New System.Drawing.Point(88, 0)
        Me.optCursorIdoSettei1.Name = "optCursorIdoSettei1"
        Me.optCursorIdoSettei1.Size = New System.Drawing.Size(72, 20)
        Me.optCursorIdoSettei1.TabIndex = 2
        Me.optCursorIdoSettei1.Text = "縦移動"
        '
        'optCursorIdoSettei0
        '
        Me.optCursorIdoSettei0.Checked = True
        Me.optCursorIdoSettei0.Location = New System.Drawing.Point(8, 0)
        Me.optCursorIdoSettei0.Name = "optCursorIdoSettei0"
        Me.optCursorIdoSettei0.Size = New System.Drawing.Size(72, 20)
        Me.optCursorIdoSettei0.TabIndex = 1
        Me.optCursorIdoSettei0.TabStop = True
        Me.optCursorIdoSettei0.Text = "横移動"
        '
        'dgdTekiyoKeyMeisai
        '
        Me.dgdTekiyoKeyMeisai.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgdTekiyoKeyMeisai.Controls.Add(Me.shtTekiyoKeyMeisai)
        Me.dgdTekiyoKeyMeisai.KeepHighlighted = False
        Me.dgdTekiyoKeyMeisai.Location = New System.Drawing.Point(8, 40)
        Me.dgdTekiyoKeyMeisai.Name = "dgdTekiyoKeyMeisai"
        Me.dgdTekiyoKeyMeisai.ShowTabs = False
        Me.dgdTekiyoKeyMeisai.Size = New System.Drawing.Size(678, 437)
        Me.dgdTekiyoKeyMeisai.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdTekiyoKeyMeisai.TabIndex = 1
        Me.dgdTekiyoKeyMeisai.TabStyle = GrapeCity.Win.ElTabelle.TabStyle.ExcelOffice2007
        '
        'shtTekiyoKeyMeisai
        '
        Me.shtTekiyoKeyMeisai.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtTekiyoKeyMeisai.CustomToolTipInfo = sheetToolTipDataCollection2
        Me.shtTekiyoKeyMeisai.Data = CType(resources.GetObject("shtTekiyoKeyMeisai.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtTekiyoKeyMeisai.HelpKind = Framework.Data.FwkConst.SheetHelpKind.OnlyTitle
        Me.shtTekiyoKeyMeisai.HoldBackColor = System.Drawing.Color.Empty
        Me.shtTekiyoKeyMeisai.HoldForeColor = System.Drawing.Color.Empty
        Me.shtTekiyoKeyMeisai.Location = New System.Drawing.Point(2, 2)
        Me.shtTekiyoKeyMeisai.Name = "shtTekiyoKeyMeisai"
        Me.shtTekiyoKeyMeisai.Size = New System.Drawing.Size(657, 416)
        Me.shtTekiyoKeyMeisai.TabIndex = 3
        Me.shtTekiyoKeyMeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.uclFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 521)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 74)
        Me.uclFixGuide.TabIndex = 21
        Me.uclFixGuide.TabStop = False
        '
        'guiKazeiKbnGuide
        '
        Me.guiKazeiKbnGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKazeiKbnGuide.GuideData = Nothing
        Me.guiKazeiKbnGuide.GuideFormType = Nothing
        Me.guiKazeiKbnGuide.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.Right
        Me.guiKazeiKbnGuide.GuidePositionID = Nothing
        Me.guiKazeiKbnGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKazeiKbnGuide.GuideType = "3"
        resultData2.Code = 0
        resultData2.IsUseVer27_0 = False
        resultData2.IsUseVer27_2 = False
        resultData2.Message = Nothing
        Me.guiKazeiKbnGuide.IsInvalidKazeiKbnUse = resultData2
        Me.guiKazeiKbnGuide.KazeiType = "0"
        Me.guiKazeiKbnGuide.KiKbn = Zai.Fw.Data.ZaiFwConst.KiKbn.KiKbnGetsuji
        Me.guiKazeiKbnGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKazeiKbnGuide.TargetWorkSheet = Me.shtTekiyoKeyMeisai
        Me.guiKazeiKbnGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKazeiKbnGuide.UserContext = Nothing
        '
        'frmZaiMsKeyTekiyoInput
        '
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.gpbTekiyoKeyMeisai)
        Me.Controls.Add(Me.gpbTekiyoKey)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmZaiMsKeyTekiyoInput"
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbTekiyoKey, 0)
        Me.Controls.SetChildIndex(Me.gpbTekiyoKeyMeisai, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.gpbTekiyoKey, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTekiyoKey.ResumeLayout(False)
        Me.dgdTekiyoKey.ResumeLayout(False)
        CType(Me.shtTekiyoKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbTekiyoKeyMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTekiyoKeyMeisai.ResumeLayout(False)
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.dgdTekiyoKeyMeisai.ResumeLayout(False)
        CType(Me.shtTekiyoKeyMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblFrmTitle As Framework.UI.JalnorexLabel
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents uclCursorIdoSettei As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optCursorIdoSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlCursorIdoSettei As Framework.UI.JalnorexPanel
    Friend WithEvents gpbTekiyoKey As Framework.UI.JalnorexGroupBox
    Friend WithEvents dgdTekiyoKey As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtTekiyoKey As Framework.UI.JalnorexSheetEx
    Friend WithEvents gpbTekiyoKeyMeisai As Framework.UI.JalnorexGroupBox
    Friend WithEvents dgdTekiyoKeyMeisai As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents guiKazeiKbnGuide As Zai.Fw.UI.frmZaiFwKazeiKbnGuide
    Friend WithEvents shtTekiyoKeyMeisai As Framework.UI.JalnorexSheetEx
End Class
