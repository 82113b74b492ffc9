<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsBasicZenshaNinzu
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents dgdZenshaNinzu As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents cboKiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents uclKiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbAutoTenkiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optCursorIdoSettei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclCursorIdoSettei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlCursorIdoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents shtZenshaNinzu As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    Friend WithEvents optAutoTenkiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optAutoTenkiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsBasicZenshaNinzu))
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.gpbAutoTenkiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optAutoTenkiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optAutoTenkiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.dgdZenshaNinzu = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtZenshaNinzu = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.cboKiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclKiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        CType(Me.gpbAutoTenkiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbAutoTenkiKbn.SuspendLayout()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.dgdZenshaNinzu.SuspendLayout()
        CType(Me.shtZenshaNinzu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 70
        '
        'lblTitle
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance4
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(144, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "全社人数登録・訂正"
        '
        'gpbAutoTenkiKbn
        '
        Me.gpbAutoTenkiKbn.Controls.Add(Me.optAutoTenkiKbn0)
        Me.gpbAutoTenkiKbn.Controls.Add(Me.optAutoTenkiKbn1)
        Me.gpbAutoTenkiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbAutoTenkiKbn.HeaderAppearance = Appearance5
        Me.gpbAutoTenkiKbn.Location = New System.Drawing.Point(16, 72)
        Me.gpbAutoTenkiKbn.Name = "gpbAutoTenkiKbn"
        Me.gpbAutoTenkiKbn.Size = New System.Drawing.Size(184, 56)
        Me.gpbAutoTenkiKbn.TabIndex = 3
        Me.gpbAutoTenkiKbn.Text = "翌月以降への自動転記"
        '
        'optAutoTenkiKbn0
        '
        Me.optAutoTenkiKbn0.Checked = True
        Me.optAutoTenkiKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optAutoTenkiKbn0.Name = "optAutoTenkiKbn0"
        Me.optAutoTenkiKbn0.Size = New System.Drawing.Size(72, 20)
        Me.optAutoTenkiKbn0.TabIndex = 2
        Me.optAutoTenkiKbn0.TabStop = True
        Me.optAutoTenkiKbn0.Text = "しない"
        '
        'optAutoTenkiKbn1
        '
        Me.optAutoTenkiKbn1.Location = New System.Drawing.Point(96, 24)
        Me.optAutoTenkiKbn1.Name = "optAutoTenkiKbn1"
        Me.optAutoTenkiKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optAutoTenkiKbn1.TabIndex = 1
        Me.optAutoTenkiKbn1.Text = "する"
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(272, 136)
        Me.pnlCursorIdoSettei.Name = "pnlCursorIdoSettei"
        Me.pnlCursorIdoSettei.Size = New System.Drawing.Size(168, 20)
        Me.pnlCursorIdoSettei.TabIndex = 5
        '
        'optCursorIdoSettei1
        '
        Me.optCursorIdoSettei1.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optCursorIdoSettei1.Location = New System.Drawing.Point(88, 0)
        Me.optCursorIdoSettei1.Name = "optCursorIdoSettei1"
        Me.optCursorIdoSettei1.Size = New System.Drawing.Size(72, 20)
        Me.optCursorIdoSettei1.TabIndex = 1
        Me.optCursorIdoSettei1.Text = "縦移動"
        '
        'optCursorIdoSettei0
        '
        Me.optCursorIdoSettei0.Checked = True
        Me.optCursorIdoSettei0.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optCursorIdoSettei0.Location = New System.Drawing.Point(8, 0)
        Me.optCursorIdoSettei0.Name = "optCursorIdoSettei0"
        Me.optCursorIdoSettei0.Size = New System.Drawing.Size(72, 20)
        Me.optCursorIdoSettei0.TabIndex = 0
        Me.optCursorIdoSettei0.TabStop = True
        Me.optCursorIdoSettei0.Text = "横移動"
        '
        'dgdZenshaNinzu
        '
        Me.dgdZenshaNinzu.Controls.Add(Me.shtZenshaNinzu)
        Me.dgdZenshaNinzu.KeepHighlighted = False
        Me.dgdZenshaNinzu.Location = New System.Drawing.Point(16, 160)
        Me.dgdZenshaNinzu.Name = "dgdZenshaNinzu"
        Me.dgdZenshaNinzu.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdZenshaNinzu.ShowTabs = False
        Me.dgdZenshaNinzu.Size = New System.Drawing.Size(419, 284)
        Me.dgdZenshaNinzu.TabFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdZenshaNinzu.TabIndex = 6
        Me.dgdZenshaNinzu.TabStyle = GrapeCity.Win.ElTabelle.TabStyle.UnderWithColor
        '
        'shtZenshaNinzu
        '
        Me.shtZenshaNinzu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtZenshaNinzu.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtZenshaNinzu.Data = CType(resources.GetObject("shtZenshaNinzu.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtZenshaNinzu.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.CellHelp
        Me.shtZenshaNinzu.HoldBackColor = System.Drawing.Color.Empty
        Me.shtZenshaNinzu.HoldForeColor = System.Drawing.Color.Empty
        Me.shtZenshaNinzu.Location = New System.Drawing.Point(2, 2)
        Me.shtZenshaNinzu.Name = "shtZenshaNinzu"
        Me.shtZenshaNinzu.Size = New System.Drawing.Size(415, 280)
        Me.shtZenshaNinzu.TabIndex = 3
        Me.shtZenshaNinzu.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cboKiKbn
        '
        Me.cboKiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboKiKbn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cboKiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKiKbn.DropDownWidth = 208
        Me.cboKiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKiKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKiKbn.Location = New System.Drawing.Point(112, 40)
        Me.cboKiKbn.Name = "cboKiKbn"
        Me.cboKiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.ForwardMove})
        Me.cboKiKbn.Size = New System.Drawing.Size(290, 20)
        Me.cboKiKbn.TabIndex = 2
        Me.cboKiKbn.Value = ""
        '
        'uclFixGuide
        '
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 67
        Me.uclFixGuide.TabStop = False
        '
        'uclCursorIdoSettei
        '
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(140, 137)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(128, 16)
        Me.uclCursorIdoSettei.TabIndex = 4
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'uclKiKbn
        '
        Me.uclKiKbn.Location = New System.Drawing.Point(16, 43)
        Me.uclKiKbn.Name = "uclKiKbn"
        Me.uclKiKbn.Size = New System.Drawing.Size(88, 16)
        Me.uclKiKbn.TabIndex = 1
        Me.uclKiKbn.TabStop = False
        Me.uclKiKbn.Text = "入力年月"
        '
        'frmZaiMsBasicZenshaNinzu
        '
        Me.Controls.Add(Me.uclKiKbn)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.dgdZenshaNinzu)
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.gpbAutoTenkiKbn)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.cboKiKbn)
        Me.Name = "frmZaiMsBasicZenshaNinzu"
        Me.Controls.SetChildIndex(Me.cboKiKbn, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbAutoTenkiKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.dgdZenshaNinzu, 0)
        Me.Controls.SetChildIndex(Me.uclCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.uclKiKbn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.gpbAutoTenkiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbAutoTenkiKbn.ResumeLayout(False)
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.dgdZenshaNinzu.ResumeLayout(False)
        CType(Me.shtZenshaNinzu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
