<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiCfChoseiKamokuInyo
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

    'UserControl は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Private WithEvents gpbInyoItemSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Private WithEvents dgdKamokuList As GrapeCity.Win.ElTabelle.WorkBook
    Private WithEvents guiGokeiGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwGokeiKamokuGuide
    Private WithEvents guiKamokuGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKamokuGuide
    Private WithEvents guiHojoGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwHojoKamokuGuide
    Private WithEvents shtKamokuList As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiCfChoseiKamokuInyo))
        Me.gpbInyoItemSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.dgdKamokuList = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKamokuList = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.guiGokeiGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwGokeiKamokuGuide()
        Me.guiKamokuGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKamokuGuide()
        Me.guiHojoGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwHojoKamokuGuide()
        CType(Me.gpbInyoItemSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInyoItemSettei.SuspendLayout()
        Me.dgdKamokuList.SuspendLayout()
        CType(Me.shtKamokuList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbInyoItemSettei
        '
        Me.gpbInyoItemSettei.Controls.Add(Me.dgdKamokuList)
        Me.gpbInyoItemSettei.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpbInyoItemSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbInyoItemSettei.HeaderAppearance = Appearance1
        Me.gpbInyoItemSettei.Location = New System.Drawing.Point(0, 0)
        Me.gpbInyoItemSettei.Name = "gpbInyoItemSettei"
        Me.gpbInyoItemSettei.Size = New System.Drawing.Size(864, 396)
        Me.gpbInyoItemSettei.SupportThemes = False
        Me.gpbInyoItemSettei.TabIndex = 0
        Me.gpbInyoItemSettei.Text = "＜引用項目設定＞"
        '
        'dgdKamokuList
        '
        Me.dgdKamokuList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKamokuList.Controls.Add(Me.shtKamokuList)
        Me.dgdKamokuList.Cursor = System.Windows.Forms.Cursors.Default
        Me.dgdKamokuList.KeepHighlighted = False
        Me.dgdKamokuList.Location = New System.Drawing.Point(136, 24)
        Me.dgdKamokuList.Name = "dgdKamokuList"
        Me.dgdKamokuList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKamokuList.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.Office2013
        Me.dgdKamokuList.ShowTabs = False
        Me.dgdKamokuList.Size = New System.Drawing.Size(523, 344)
        Me.dgdKamokuList.TabFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKamokuList.TabIndex = 0
        '
        'shtKamokuList
        '
        Me.shtKamokuList.CellsStyle = GrapeCity.Win.ElTabelle.VisualStyle.Office2013
        Me.shtKamokuList.Data = CType(resources.GetObject("shtKamokuList.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKamokuList.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtKamokuList.ExitOnArrows = True
        Me.shtKamokuList.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.WHEEL
        Me.shtKamokuList.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKamokuList.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKamokuList.Location = New System.Drawing.Point(2, 2)
        Me.shtKamokuList.MaxColumns = 7
        Me.shtKamokuList.MaxRows = 8
        Me.shtKamokuList.Name = "shtKamokuList"
        Me.shtKamokuList.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.UnlockedCellsOnly
        Me.shtKamokuList.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.SingleCell
        Me.shtKamokuList.Size = New System.Drawing.Size(502, 340)
        Me.shtKamokuList.TabIndex = 1
        Me.shtKamokuList.VScrollCount = 3
        '
        'guiGokeiGuide
        '
        Me.guiGokeiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiGokeiGuide.GuideData = Nothing
        Me.guiGokeiGuide.GuideFormType = Nothing
        Me.guiGokeiGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.CELL
        Me.guiGokeiGuide.GuidePositionID = Nothing
        Me.guiGokeiGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiGokeiGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiGokeiGuide.TargetWorkSheet = Me.shtKamokuList
        Me.guiGokeiGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiGokeiGuide.UserContext = Nothing
        '
        'guiKamokuGuide
        '
        Me.guiKamokuGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKamokuGuide.GuideData = Nothing
        Me.guiKamokuGuide.GuideFormType = Nothing
        Me.guiKamokuGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.CELL
        Me.guiKamokuGuide.GuidePositionID = Nothing
        Me.guiKamokuGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKamokuGuide.IsCashFlowFlg = True
        Me.guiKamokuGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKamokuGuide.TargetWorkSheet = Me.shtKamokuList
        Me.guiKamokuGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKamokuGuide.UserContext = Nothing
        '
        'guiHojoGuide
        '
        Me.guiHojoGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiHojoGuide.GuideData = Nothing
        Me.guiHojoGuide.GuideFormType = Nothing
        Me.guiHojoGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.CELL
        Me.guiHojoGuide.GuidePositionID = Nothing
        Me.guiHojoGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiHojoGuide.IsCashFlowFlg = True
        Me.guiHojoGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiHojoGuide.TargetWorkSheet = Me.shtKamokuList
        Me.guiHojoGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiHojoGuide.UserContext = Nothing
        '
        'frmZaiCfChoseiKamokuInyo
        '
        Me.Controls.Add(Me.gpbInyoItemSettei)
        Me.IsInnerHelp = True
        Me.Name = "frmZaiCfChoseiKamokuInyo"
        Me.Size = New System.Drawing.Size(864, 396)
        CType(Me.gpbInyoItemSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInyoItemSettei.ResumeLayout(False)
        Me.dgdKamokuList.ResumeLayout(False)
        CType(Me.shtKamokuList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
