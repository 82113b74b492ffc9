<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwImplantGuideBumon
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwImplantGuideBase

    'ContainerControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Windows フォーム デザイナで必要です。"
    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitleProject As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    'Windows フォーム デザイナは、InitializeComponent の変更と同様に、
    'コンポーネントの作成に必要です。
    'コードエディタを使って変更してください。(フォームデザイナを使って変更しないでください。)
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwImplantGuideBumon))
        Dim SheetToolTipDataCollection4 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.shtBumon = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTitleProject = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        CType(Me.shtBumon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'shtBumon
        '
        Me.shtBumon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.shtBumon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shtBumon.CustomToolTipInfo = SheetToolTipDataCollection4
        Me.shtBumon.Data = CType(resources.GetObject("shtBumon.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.SetBumonTemplate()
        Me.shtBumon.EditType = GrapeCity.Win.ElTabelle.EditType.NonEditable
        Me.shtBumon.ExitOnArrows = True
        Me.shtBumon.FocusBackColor = System.Drawing.Color.White
        Me.shtBumon.GrayAreaColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.shtBumon.Location = New System.Drawing.Point(0, 19)
        Me.shtBumon.MaxMRows = 13
        Me.shtBumon.Name = "shtBumon"
        Me.shtBumon.RowFooters.MaxMFooters = 13
        Me.shtBumon.RowHeaders.MaxMHeaders = 13
        Me.shtBumon.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.shtBumon.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Unlocked
        Me.shtBumon.Size = New System.Drawing.Size(994, 250)
        Me.shtBumon.TabIndex = 4
        Me.shtBumon.Tag = ""
        Me.shtBumon.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblTitle
        '
        Me.lblTitle.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Standard
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Bottom"
        Me.lblTitle.Appearance = Appearance24
        Me.lblTitle.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(245, 20)
        Me.lblTitle.TabIndex = 5
        Me.lblTitle.Text = "部  門  一  覧"
        Me.lblTitle.UseFlatMode = Infragistics.Win.DefaultableBoolean.True
        '
        'lblTitleProject
        '
        Me.lblTitleProject.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Standard
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Bottom"
        Me.lblTitleProject.Appearance = Appearance26
        Me.lblTitleProject.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblTitleProject.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblTitleProject.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleProject.Location = New System.Drawing.Point(244, 0)
        Me.lblTitleProject.Name = "lblTitleProject"
        Me.lblTitleProject.Size = New System.Drawing.Size(750, 20)
        Me.lblTitleProject.TabIndex = 6
        Me.lblTitleProject.Text = "プ ロ ジ ェ ク ト 一 覧"
        Me.lblTitleProject.UseFlatMode = Infragistics.Win.DefaultableBoolean.True
        Me.lblTitleProject.Visible = False
        '
        'ZaiFwImplantGuideBumon
        '
        Me.Controls.Add(Me.shtBumon)
        Me.Controls.Add(Me.lblTitleProject)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "ZaiFwImplantGuideBumon"
        CType(Me.shtBumon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
    Friend WithEvents shtBumon As Framework.UI.JalnorexMultiRowSheetEx
End Class
