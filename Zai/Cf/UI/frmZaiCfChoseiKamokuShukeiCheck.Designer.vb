Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework

Partial Class frmZaiCfChoseiKamokuShukeiCheck
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Private WithEvents gpbItemSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Private WithEvents dgdKamokuList As GrapeCity.Win.ElTabelle.WorkBook
    Private WithEvents shtKamokuList As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    Private WithEvents guiChoseiNyuryokuGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwChoseiNyuryokuGuide
    Private WithEvents guiChoseiKamokuGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwChoseiKamokuGuide
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim one As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiCfChoseiKamokuShukeiCheck))
        Me.gpbItemSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.dgdKamokuList = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtKamokuList = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.guiChoseiNyuryokuGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwChoseiNyuryokuGuide
        Me.guiChoseiKamokuGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwChoseiKamokuGuide
        CType(Me.gpbItemSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbItemSettei.SuspendLayout()
        Me.dgdKamokuList.SuspendLayout()
        CType(Me.shtKamokuList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbItemSettei
        '
        Me.gpbItemSettei.Controls.Add(Me.dgdKamokuList)
        Me.gpbItemSettei.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpbItemSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        one.ForeColor = System.Drawing.Color.Blue
        Me.gpbItemSettei.HeaderAppearance = one
        Me.gpbItemSettei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.gpbItemSettei.Location = New System.Drawing.Point(0, 0)
        Me.gpbItemSettei.Name = "gpbItemSettei"
        Me.gpbItemSettei.Size = New System.Drawing.Size(864, 432)
        Me.gpbItemSettei.SupportThemes = False
        Me.gpbItemSettei.TabIndex = 0
        Me.gpbItemSettei.Text = gpbshukeiText
        '
        'dgdKamokuList
        '
        Me.dgdKamokuList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKamokuList.Controls.Add(Me.shtKamokuList)
        Me.dgdKamokuList.Cursor = System.Windows.Forms.Cursors.Default
        Me.dgdKamokuList.KeepHighlighted = False
        Me.dgdKamokuList.Location = New System.Drawing.Point(32, 24)
        Me.dgdKamokuList.Name = "dgdKamokuList"
        Me.dgdKamokuList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKamokuList.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.Flat
        Me.dgdKamokuList.ShowTabs = False
        Me.dgdKamokuList.Size = New System.Drawing.Size(700, 360)
        Me.dgdKamokuList.TabFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKamokuList.TabIndex = 1
        '
        'shtKamokuList
        '
        Me.shtKamokuList.CellsStyle = GrapeCity.Win.ElTabelle.VisualStyle.Office2003
        Me.shtKamokuList.Data = CType(resources.GetObject("shtKamokuList.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKamokuList.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtKamokuList.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.CellHelpVisible
        Me.shtKamokuList.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKamokuList.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKamokuList.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.shtKamokuList.Location = New System.Drawing.Point(2, 2)
        Me.shtKamokuList.MaxColumns = 5
        Me.shtKamokuList.MaxRows = 8
        Me.shtKamokuList.Name = "shtKamokuList"
        Me.shtKamokuList.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.UnlockedCell
        Me.shtKamokuList.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.SingleCell
        Me.shtKamokuList.Size = New System.Drawing.Size(679, 356)
        Me.shtKamokuList.TabIndex = 1
        Me.shtKamokuList.VScrollCount = 3
        '
        'guiChoseiNyuryokuGuide
        '
        Me.guiChoseiNyuryokuGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiChoseiNyuryokuGuide.GuideData = Nothing
        Me.guiChoseiNyuryokuGuide.GuideFormType = Nothing
        Me.guiChoseiNyuryokuGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.top
        Me.guiChoseiNyuryokuGuide.GuidePositionID = Nothing
        Me.guiChoseiNyuryokuGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiChoseiNyuryokuGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiChoseiNyuryokuGuide.TargetWorkSheet = Me.shtKamokuList
        Me.guiChoseiNyuryokuGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiChoseiNyuryokuGuide.UserContext = Nothing
        '
        'guiChoseiKamokuGuide
        '
        Me.guiChoseiKamokuGuide.ChoseiInputKbn = Nothing
        Me.guiChoseiKamokuGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiChoseiKamokuGuide.GuideData = Nothing
        Me.guiChoseiKamokuGuide.GuideFormType = Nothing
        Me.guiChoseiKamokuGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.top
        Me.guiChoseiKamokuGuide.GuidePositionID = Nothing
        Me.guiChoseiKamokuGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiChoseiKamokuGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiChoseiKamokuGuide.TargetWorkSheet = Me.shtKamokuList
        Me.guiChoseiKamokuGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiChoseiKamokuGuide.UserContext = Nothing
        '
        'frmZaiCfChoseiKamokuShukeiCheck
        '
        Me.Controls.Add(Me.gpbItemSettei)
        Me.IsInnerHelp = True
        Me.Name = "frmZaiCfChoseiKamokuShukeiCheck"
        Me.Size = New System.Drawing.Size(864, 432)
        CType(Me.gpbItemSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbItemSettei.ResumeLayout(False)
        Me.dgdKamokuList.ResumeLayout(False)
        CType(Me.shtKamokuList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
