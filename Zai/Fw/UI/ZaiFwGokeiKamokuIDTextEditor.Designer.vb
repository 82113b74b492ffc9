Imports System.ComponentModel
Partial Class ZaiFwGokeiKamokuIDTextEditor
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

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
    Friend WithEvents txtGokeiKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents m_GokeiGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwGokeiKamokuGuide
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtGokeiKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.m_GokeiGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwGokeiKamokuGuide
        CType(Me.txtGokeiKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtGokeiKamoku
        '
        Me.txtGokeiKamoku.AllowSpace = GrapeCity.Win.Input.AllowSpace.Disable
        Me.txtGokeiKamoku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGokeiKamoku.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtGokeiKamoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGokeiKamoku.Format = "9"
        Me.txtGokeiKamoku.HighlightText = True
        Me.txtGokeiKamoku.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGokeiKamoku.Location = New System.Drawing.Point(0, 0)
        Me.txtGokeiKamoku.MaxLength = 4
        Me.txtGokeiKamoku.Name = "txtGokeiKamoku"
        Me.txtGokeiKamoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGokeiKamoku.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.txtGokeiKamoku.Size = New System.Drawing.Size(40, 20)
        Me.txtGokeiKamoku.TabIndex = 0
        Me.txtGokeiKamoku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtGokeiKamoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'm_GokeiGuide
        '
        Me.m_GokeiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m_GokeiGuide.GuideData = Nothing
        Me.m_GokeiGuide.GuideFormType = Nothing
        Me.m_GokeiGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.LU
        Me.m_GokeiGuide.GuidePositionID = Nothing
        Me.m_GokeiGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.m_GokeiGuide.TargetControl = Me.txtGokeiKamoku
        Me.m_GokeiGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.m_GokeiGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.m_GokeiGuide.UserContext = Nothing
        '
        'ZaiFwGokeiKamokuIDTextEditor
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.txtGokeiKamoku)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwGokeiKamokuIDTextEditor"
        Me.Size = New System.Drawing.Size(40, 20)
        CType(Me.txtGokeiKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
