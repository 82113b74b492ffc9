<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiBmHaifuShukeiSettei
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

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents dgdBumonHaifuShukei As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents lblHaifuBumonCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHaifuBumonName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclHaifuBumon As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclShukeiBumon As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblShukeiBumonCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShukeiBumonName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBumonHaifuShukei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents guiBumonGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwBumonGuide

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiBmHaifuShukeiSettei))
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.dgdBumonHaifuShukei = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.lblBumonHaifuShukei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHaifuBumonCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHaifuBumonName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclHaifuBumon = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclShukeiBumon = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblShukeiBumonCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShukeiBumonName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.guiBumonGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwBumonGuide()
        CType(Me.dgdBumonHaifuShukei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Name = "staBaseStatusBar"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.DockPadding.All = 1
        Me.uclBaseFixGuide.FixGuideString = ""
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 561)
        Me.uclBaseFixGuide.Name = "uclBaseFixGuide"
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(1016, 75)
        Me.uclBaseFixGuide.TabIndex = 3
        Me.uclBaseFixGuide.TabStop = False
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.Name = "btnBaseAffirmation"
        Me.btnBaseAffirmation.TabIndex = 1
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F12KeyText = "閉じる"
        Me.uclBaseFunction.F6KeyText = "行追加"
        Me.uclBaseFunction.F7KeyText = "行挿入"
        Me.uclBaseFunction.F8KeyText = "行削除"
        Me.uclBaseFunction.Name = "uclBaseFunction"
        Me.uclBaseFunction.SF12KeyText = ""
        Me.uclBaseFunction.SF2KeyText = "案内前進"
        Me.uclBaseFunction.SF3KeyText = "案内後退"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.Name = "uclBaseHeader"
        '
        'dgdBumonHaifuShukei
        '
        Me.dgdBumonHaifuShukei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdBumonHaifuShukei.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdBumonHaifuShukei.ColumnHeaders.Highlight = False
        Me.dgdBumonHaifuShukei.Data = CType(resources.GetObject("dgdBumonHaifuShukei.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdBumonHaifuShukei.DisabledBackColor = System.Drawing.Color.Empty
        Me.dgdBumonHaifuShukei.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.dgdBumonHaifuShukei.EditType = GrapeCity.Win.ElTabelle.EditType.Button
        Me.dgdBumonHaifuShukei.ExitOnArrows = True
        Me.dgdBumonHaifuShukei.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.Button
        Me.dgdBumonHaifuShukei.KeepHighlighted = False
        Me.dgdBumonHaifuShukei.Location = New System.Drawing.Point(136, 112)
        Me.dgdBumonHaifuShukei.MaxMRows = 20
        Me.dgdBumonHaifuShukei.Name = "dgdBumonHaifuShukei"
        Me.dgdBumonHaifuShukei.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdBumonHaifuShukei.RowHeaders.Highlight = False
        Me.dgdBumonHaifuShukei.RowHeaders.MaxMHeaders = 20
        Me.dgdBumonHaifuShukei.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdBumonHaifuShukei.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.EnhancedScrollBar
        Me.dgdBumonHaifuShukei.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.NotSelectable
        Me.dgdBumonHaifuShukei.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.SingleCell
        Me.dgdBumonHaifuShukei.Size = New System.Drawing.Size(229, 424)
        Me.dgdBumonHaifuShukei.TabIndex = 0
        Me.dgdBumonHaifuShukei.Text = "JalnorexMultiRowSheetEx1"
        Me.dgdBumonHaifuShukei.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblBumonHaifuShukei
        '
        appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblBumonHaifuShukei.Appearance = appearance1
        Me.lblBumonHaifuShukei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBumonHaifuShukei.Location = New System.Drawing.Point(136, 88)
        Me.lblBumonHaifuShukei.Name = "lblBumonHaifuShukei"
        Me.lblBumonHaifuShukei.Size = New System.Drawing.Size(88, 20)
        Me.lblBumonHaifuShukei.TabIndex = 9
        '
        'lblHaifuBumonCode
        '
        appearance2.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblHaifuBumonCode.Appearance = appearance2
        Me.lblHaifuBumonCode.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaifuBumonCode.Location = New System.Drawing.Point(104, 48)
        Me.lblHaifuBumonCode.Name = "lblHaifuBumonCode"
        Me.lblHaifuBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.lblHaifuBumonCode.TabIndex = 1722
        '
        'lblHaifuBumonName
        '
        appearance3.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblHaifuBumonName.Appearance = appearance3
        Me.lblHaifuBumonName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaifuBumonName.Location = New System.Drawing.Point(144, 48)
        Me.lblHaifuBumonName.Name = "lblHaifuBumonName"
        Me.lblHaifuBumonName.Size = New System.Drawing.Size(240, 20)
        Me.lblHaifuBumonName.TabIndex = 1721
        '
        'uclHaifuBumon
        '
        Me.uclHaifuBumon.Location = New System.Drawing.Point(16, 48)
        Me.uclHaifuBumon.Name = "uclHaifuBumon"
        Me.uclHaifuBumon.Size = New System.Drawing.Size(88, 20)
        Me.uclHaifuBumon.TabIndex = 1723
        Me.uclHaifuBumon.TabStop = False
        Me.uclHaifuBumon.Text = "共通費部門"
        '
        'uclShukeiBumon
        '
        Me.uclShukeiBumon.Location = New System.Drawing.Point(16, 48)
        Me.uclShukeiBumon.Name = "uclShukeiBumon"
        Me.uclShukeiBumon.Size = New System.Drawing.Size(120, 20)
        Me.uclShukeiBumon.TabIndex = 1726
        Me.uclShukeiBumon.TabStop = False
        Me.uclShukeiBumon.Text = "任意集計先部門"
        Me.uclShukeiBumon.Visible = False
        '
        'lblShukeiBumonCode
        '
        appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblShukeiBumonCode.Appearance = appearance4
        Me.lblShukeiBumonCode.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShukeiBumonCode.Location = New System.Drawing.Point(136, 48)
        Me.lblShukeiBumonCode.Name = "lblShukeiBumonCode"
        Me.lblShukeiBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.lblShukeiBumonCode.TabIndex = 1725
        Me.lblShukeiBumonCode.Visible = False
        '
        'lblShukeiBumonName
        '
        appearance5.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblShukeiBumonName.Appearance = appearance5
        Me.lblShukeiBumonName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShukeiBumonName.Location = New System.Drawing.Point(176, 48)
        Me.lblShukeiBumonName.Name = "lblShukeiBumonName"
        Me.lblShukeiBumonName.Size = New System.Drawing.Size(240, 20)
        Me.lblShukeiBumonName.TabIndex = 1724
        Me.lblShukeiBumonName.Visible = False
        '
        'guiBumonGuide
        '
        Me.guiBumonGuide.BumonLevel = 0
        Me.guiBumonGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiBumonGuide.GuideData = Nothing
        Me.guiBumonGuide.GuideFormType = Nothing
        Me.guiBumonGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.BottomRight
        Me.guiBumonGuide.GuidePositionID = Nothing
        Me.guiBumonGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiBumonGuide.IsKyotsuhiBumon = False
        Me.guiBumonGuide.IsNinniShukeisaki = False
        Me.guiBumonGuide.ParentForm = Me
        Me.guiBumonGuide.TargetMRowSheet = Me.dgdBumonHaifuShukei
        Me.guiBumonGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiBumonGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiBumonGuide.UserContext = Nothing
        '
        'frmZaiBmHaifuShukeiSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclHaifuBumon)
        Me.Controls.Add(Me.dgdBumonHaifuShukei)
        Me.Controls.Add(Me.lblHaifuBumonCode)
        Me.Controls.Add(Me.lblHaifuBumonName)
        Me.Controls.Add(Me.lblBumonHaifuShukei)
        Me.Controls.Add(Me.uclShukeiBumon)
        Me.Controls.Add(Me.lblShukeiBumonCode)
        Me.Controls.Add(Me.lblShukeiBumonName)
        Me.Name = "frmZaiBmHaifuShukeiSettei"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.lblShukeiBumonName, 0)
        Me.Controls.SetChildIndex(Me.lblShukeiBumonCode, 0)
        Me.Controls.SetChildIndex(Me.uclShukeiBumon, 0)
        Me.Controls.SetChildIndex(Me.lblBumonHaifuShukei, 0)
        Me.Controls.SetChildIndex(Me.lblHaifuBumonName, 0)
        Me.Controls.SetChildIndex(Me.lblHaifuBumonCode, 0)
        Me.Controls.SetChildIndex(Me.dgdBumonHaifuShukei, 0)
        Me.Controls.SetChildIndex(Me.uclHaifuBumon, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.dgdBumonHaifuShukei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents furigana As GrapeCity.Win.ElTabelle.ImeHandler = New GrapeCity.Win.ElTabelle.ImeHandler()
End Class
