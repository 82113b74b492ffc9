<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwChoseiKamokuTextEditor
    Inherits ZaiFwUserControlBase

    'ユーザー コントロールがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtChoseiKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents m_ChoseiKamokuGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwChoseiKamokuGuide
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtChoseiKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.m_ChoseiKamokuGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwChoseiKamokuGuide
        CType(Me.txtChoseiKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtChoseiKamoku
        '
        Me.txtChoseiKamoku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtChoseiKamoku.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtChoseiKamoku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKamoku.Format = "Aa9"
        Me.txtChoseiKamoku.HighlightText = True
        Me.txtChoseiKamoku.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtChoseiKamoku.Location = New System.Drawing.Point(0, 0)
        Me.txtChoseiKamoku.MaxLength = 4
        Me.txtChoseiKamoku.Name = "txtChoseiKamoku"
        Me.txtChoseiKamoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiKamoku.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.txtChoseiKamoku.Size = New System.Drawing.Size(40, 20)
        Me.txtChoseiKamoku.TabIndex = 0
        Me.txtChoseiKamoku.TextHAlign = CType(0, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtChoseiKamoku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'm_ChoseiKamokuGuide
        '
        Me.m_ChoseiKamokuGuide.ChoseiInputKbn = Nothing
        Me.m_ChoseiKamokuGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m_ChoseiKamokuGuide.GuideData = Nothing
        Me.m_ChoseiKamokuGuide.GuideFormType = Nothing
        Me.m_ChoseiKamokuGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.BottoomRight
        Me.m_ChoseiKamokuGuide.GuidePositionID = Nothing
        Me.m_ChoseiKamokuGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.m_ChoseiKamokuGuide.TargetControl = Me.txtChoseiKamoku
        Me.m_ChoseiKamokuGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.m_ChoseiKamokuGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.m_ChoseiKamokuGuide.UserContext = Nothing
        '
        'ZaiFwChoseiKamokuTextEditor
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.txtChoseiKamoku)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwChoseiKamokuTextEditor"
        Me.Size = New System.Drawing.Size(40, 20)
        CType(Me.txtChoseiKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
