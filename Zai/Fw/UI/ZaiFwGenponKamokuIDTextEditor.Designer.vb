Partial Class ZaiFwGenponKamokuIDTextEditor
    Inherits ZaiFwUserControlBase

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtKamokuCode As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

    Private WithEvents m_KamokuGuide As frmZaiFwGenponKamokuGuide

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtKamokuCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.m_KamokuGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwGenponKamokuGuide()
        CType(Me.txtKamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtKamokuCode
        '
        Me.txtKamokuCode.AllowSpace = GrapeCity.Win.Input.AllowSpace.None
        Me.txtKamokuCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKamokuCode.ControlEffect = GrapeCity.Win.Input.ControlEffect.MicroGraphite
        Me.txtKamokuCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtKamokuCode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKamokuCode.Format = "9"
        Me.txtKamokuCode.HighlightText = True
        Me.txtKamokuCode.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtKamokuCode.Location = New System.Drawing.Point(0, 0)
        Me.txtKamokuCode.MaxLength = 4
        Me.txtKamokuCode.Name = "txtKamokuCode"
        Me.txtKamokuCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKamokuCode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.txtKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.txtKamokuCode.TabIndex = 0
        Me.txtKamokuCode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKamokuCode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'm_KamokuGuide
        '
        Me.m_KamokuGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m_KamokuGuide.GuideData = Nothing
        Me.m_KamokuGuide.GuideFormType = Nothing
        Me.m_KamokuGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.BottomLeft
        Me.m_KamokuGuide.GuidePositionID = Nothing
        Me.m_KamokuGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.m_KamokuGuide.TargetControl = Me.txtKamokuCode
        Me.m_KamokuGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.m_KamokuGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.m_KamokuGuide.UserContext = Nothing
        '
        'ZaiFwGenponKamokuIDTextEditor
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.txtKamokuCode)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwGenponKamokuIDTextEditor"
        Me.Size = New System.Drawing.Size(40, 20)
        CType(Me.txtKamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
