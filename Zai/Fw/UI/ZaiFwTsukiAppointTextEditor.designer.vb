<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwTsukiAppointTextEditor
    Inherits ZaiFwUserControlBase

    'Control は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents txtTsukiAppoint As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents m_ShiwakeGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeGuide

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtTsukiAppoint = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.m_ShiwakeGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeGuide
        CType(Me.txtTsukiAppoint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtTsukiAppoint
        '
        Me.txtTsukiAppoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTsukiAppoint.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsukiAppoint.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTsukiAppoint.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTsukiAppoint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTsukiAppoint.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTsukiAppoint.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTsukiAppoint.Location = New System.Drawing.Point(0, 0)
        Me.txtTsukiAppoint.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTsukiAppoint.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsukiAppoint.Name = "txtTsukiAppoint"
        Me.txtTsukiAppoint.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTsukiAppoint.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.txtTsukiAppoint.Size = New System.Drawing.Size(24, 20)
        Me.txtTsukiAppoint.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTsukiAppoint.TabIndex = 0
        Me.txtTsukiAppoint.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTsukiAppoint.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTsukiAppoint.Value = Nothing
        Me.txtTsukiAppoint.ValueSign = CType(1, GrapeCity.Win.Input.ValueSign)
        '
        'm_ShiwakeGuide
        '
        Me.m_ShiwakeGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m_ShiwakeGuide.GuideData = Nothing
        Me.m_ShiwakeGuide.GuideFormType = Nothing
        Me.m_ShiwakeGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.TopLeft
        Me.m_ShiwakeGuide.GuidePositionID = Nothing
        Me.m_ShiwakeGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.m_ShiwakeGuide.TargetControl = Me.txtTsukiAppoint
        Me.m_ShiwakeGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.m_ShiwakeGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.m_ShiwakeGuide.UserContext = Nothing
        '
        'ZaiFwTsukiAppointTextEditor
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.txtTsukiAppoint)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwTsukiAppointTextEditor"
        Me.Size = New System.Drawing.Size(24, 20)
        CType(Me.txtTsukiAppoint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
