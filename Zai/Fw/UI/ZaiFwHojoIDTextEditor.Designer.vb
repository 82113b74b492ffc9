<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwHojoIDTextEditor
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

    Friend WithEvents m_HojoGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwHojoKamokuGuide
    Friend WithEvents lblHojoCode As Framework.UI.JalnorexLabel
    Friend WithEvents txtHojoCode As Framework.UI.JalnorexTextEditor

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtHojoCode = New Framework.UI.JalnorexTextEditor()
        Me.m_HojoGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwHojoKamokuGuide()
        Me.lblHojoCode = New Framework.UI.JalnorexLabel()
        CType(Me.txtHojoCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtHojoCode
        '
        Me.txtHojoCode.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtHojoCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtHojoCode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoCode.Format = "Aa9"
        Me.txtHojoCode.HighlightText = True
        Me.txtHojoCode.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtHojoCode.Location = New System.Drawing.Point(0, 0)
        Me.txtHojoCode.MaxLength = 3
        Me.txtHojoCode.Name = "txtHojoCode"
        Me.txtHojoCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoCode.Size = New System.Drawing.Size(40, 20)
        Me.txtHojoCode.TabIndex = 0
        Me.txtHojoCode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtHojoCode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'm_HojoGuide
        '
        Me.m_HojoGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m_HojoGuide.GuideData = Nothing
        Me.m_HojoGuide.GuideFormType = Nothing
        Me.m_HojoGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.GuideCustom
        Me.m_HojoGuide.GuidePositionID = Nothing
        Me.m_HojoGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.m_HojoGuide.TargetControl = Me.txtHojoCode
        Me.m_HojoGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.m_HojoGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.m_HojoGuide.UserContext = Nothing
        '
        'lblHojoCode
        '
        Appearance11.BackColor = System.Drawing.Color.LightBlue
        Appearance11.BackColorDisabled = System.Drawing.SystemColors.Control
        Appearance11.BorderColor = System.Drawing.Color.SteelBlue
        Appearance11.ForeColor = System.Drawing.Color.RoyalBlue
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblHojoCode.Appearance = Appearance11
        Me.lblHojoCode.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblHojoCode.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHojoCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHojoCode.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojoCode.Location = New System.Drawing.Point(0, 0)
        Me.lblHojoCode.Name = "lblHojoCode"
        Me.lblHojoCode.Size = New System.Drawing.Size(40, 20)
        Me.lblHojoCode.TabIndex = 1
        Me.lblHojoCode.Text = "ｺｰﾄﾞ無"
        Me.lblHojoCode.Visible = False
        '
        'ZaiFwHojoIDTextEditor
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.lblHojoCode)
        Me.Controls.Add(Me.txtHojoCode)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwHojoIDTextEditor"
        Me.Size = New System.Drawing.Size(40, 20)
        CType(Me.txtHojoCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
