<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwChoseiKbnTextEditor
    Inherits ZaiFwUserControlBase

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtChoseiKbn As Framework.UI.JalnorexNumericEditor
    Friend WithEvents m_ChoseiKbnGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwChoseiNyuryokuGuide

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtChoseiKbn = New Framework.UI.JalnorexNumericEditor()
        Me.m_ChoseiKbnGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwChoseiNyuryokuGuide()
        CType(Me.txtChoseiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtChoseiKbn
        '
        Me.txtChoseiKbn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtChoseiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiKbn.ClearAction = GrapeCity.Win.Input.ClearAction.ResetAll
        Me.txtChoseiKbn.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("00", "", "", "-", "", "0", "")
        Me.txtChoseiKbn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtChoseiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKbn.Format = New GrapeCity.Win.Input.NumberFormat("00", "", "", "-", "", "0", "")
        Me.txtChoseiKbn.Location = New System.Drawing.Point(0, 0)
        Me.txtChoseiKbn.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtChoseiKbn.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiKbn.Name = "txtChoseiKbn"
        Me.txtChoseiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveNextCell, GrapeCity.Win.Input.KeyActions.MoveNextCell, GrapeCity.Win.Input.KeyActions.MoveNextCell, GrapeCity.Win.Input.KeyActions.MoveNextCell, GrapeCity.Win.Input.KeyActions.KeyExit, GrapeCity.Win.Input.KeyActions.KeyExitReverse})
        Me.txtChoseiKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.txtChoseiKbn.Size = New System.Drawing.Size(24, 20)
        Me.txtChoseiKbn.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKbn.TabIndex = 0
        Me.txtChoseiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtChoseiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtChoseiKbn.Value = Nothing
        '
        'm_ChoseiKbnGuide
        '
        Me.m_ChoseiKbnGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m_ChoseiKbnGuide.GuideData = Nothing
        Me.m_ChoseiKbnGuide.GuideFormType = Nothing
        Me.m_ChoseiKbnGuide.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.LeftBottom
        Me.m_ChoseiKbnGuide.GuidePositionID = Nothing
        Me.m_ChoseiKbnGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.m_ChoseiKbnGuide.TargetControl = Me.txtChoseiKbn
        Me.m_ChoseiKbnGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.m_ChoseiKbnGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.m_ChoseiKbnGuide.UserContext = Nothing
        '
        'ZaiFwChoseiKbnTextEditor
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.txtChoseiKbn)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwChoseiKbnTextEditor"
        Me.Size = New System.Drawing.Size(24, 20)
        CType(Me.txtChoseiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
