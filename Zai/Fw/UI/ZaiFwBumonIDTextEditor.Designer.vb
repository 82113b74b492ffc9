<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwBumonIDTextEditor
    Inherits ZaiFwUserControlBase

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtBumonCode As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblBumonCode As Framework.UI.JalnorexLabel
    Friend WithEvents m_BumonGuide As frmZaiFwBumonGuide

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance_lblBumonCode As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtBumonCode = New Framework.UI.JalnorexTextEditor()
        Me.m_BumonGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwBumonGuide()
        Me.lblBumonCode = New Framework.UI.JalnorexLabel()
        CType(Me.txtBumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtBumonCode
        '
        Me.txtBumonCode.ControlEffect = GrapeCity.Win.Input.ControlEffect.HighEmphasis
        Me.txtBumonCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBumonCode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtBumonCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBumonCode.Format = "Aa9"
        Me.txtBumonCode.HighlightText = True
        Me.txtBumonCode.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtBumonCode.Location = New System.Drawing.Point(0, 0)
        Me.txtBumonCode.MaxLength = 3
        Me.txtBumonCode.Name = "txtBumonCode"
        Me.txtBumonCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.txtBumonCode.TabIndex = 0
        Me.txtBumonCode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtBumonCode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'm_BumonGuide
        '
        Me.m_BumonGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m_BumonGuide.GuideData = Nothing
        Me.m_BumonGuide.GuideFormType = Nothing
        Me.m_BumonGuide.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.PosDown
        Me.m_BumonGuide.GuidePositionID = Nothing
        Me.m_BumonGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.m_BumonGuide.TargetControl = Me.txtBumonCode
        Me.m_BumonGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.m_BumonGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.m_BumonGuide.UserContext = Nothing
        '
        'lblBumonCode
        '
        appearance_lblBumonCode.BackColor = System.Drawing.Color.LightBlue
        appearance_lblBumonCode.BackColorDisabled = System.Drawing.SystemColors.Control
        appearance_lblBumonCode.BorderColor = System.Drawing.Color.SteelBlue
        appearance_lblBumonCode.ForeColor = System.Drawing.Color.RoyalBlue
        appearance_lblBumonCode.TextHAlignAsString = "Center"
        appearance_lblBumonCode.TextVAlignAsString = "Middle"
        Me.lblBumonCode.Appearance = appearance_lblBumonCode
        Me.lblBumonCode.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblBumonCode.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBumonCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBumonCode.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBumonCode.Location = New System.Drawing.Point(0, 0)
        Me.lblBumonCode.Name = "lblBumonCode"
        Me.lblBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.lblBumonCode.TabIndex = 2
        Me.lblBumonCode.Text = "ｺｰﾄﾞ無"
        Me.lblBumonCode.Visible = False
        '
        'ZaiFwBumonIDTextEditor
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.lblBumonCode)
        Me.Controls.Add(Me.txtBumonCode)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwBumonIDTextEditor"
        Me.Size = New System.Drawing.Size(40, 20)
        CType(Me.txtBumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
