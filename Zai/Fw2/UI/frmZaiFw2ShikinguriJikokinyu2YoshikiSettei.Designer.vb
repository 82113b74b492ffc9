Option Explicit On

Partial Class frmZaiFw2ShikinguriJikokinyu2YoshikiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlKbShikinguri2KessanShiwakeKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKbShikinguri2KessanShiwakeKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKbShikinguri2KessanShiwakeKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKbShikinguri2KessanShiwakeKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents chkKbShikinguri2OutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents gpbShikinguriJikokinyu2 As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.gpbShikinguriJikokinyu2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.pnlKbShikinguri2KessanShiwakeKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optKbShikinguri2KessanShiwakeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKbShikinguri2KessanShiwakeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclKbShikinguri2KessanShiwakeKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.chkKbShikinguri2OutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        CType(Me.gpbShikinguriJikokinyu2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShikinguriJikokinyu2.SuspendLayout()
        Me.pnlKbShikinguri2KessanShiwakeKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.TabIndex = 1
        '
        'uclFixGuide
        '
        Me.uclFixGuide.DockPadding.All = 1
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 73
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle
        '
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Bottom
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(280, 20)
        Me.lblTitle.TabIndex = 74
        Me.lblTitle.Text = "資金繰りと自己金融力No.２出力様式設定"
        '
        'gpbShikinguriJikokinyu2
        '
        Me.gpbShikinguriJikokinyu2.Controls.Add(Me.pnlKbShikinguri2KessanShiwakeKbn)
        Me.gpbShikinguriJikokinyu2.Controls.Add(Me.uclKbShikinguri2KessanShiwakeKbn)
        Me.gpbShikinguriJikokinyu2.Controls.Add(Me.chkKbShikinguri2OutputKbn)
        Me.gpbShikinguriJikokinyu2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbShikinguriJikokinyu2.HeaderAppearance = Appearance2
        Me.gpbShikinguriJikokinyu2.Location = New System.Drawing.Point(24, 32)
        Me.gpbShikinguriJikokinyu2.Name = "gpbShikinguriJikokinyu2"
        Me.gpbShikinguriJikokinyu2.Size = New System.Drawing.Size(296, 80)
        Me.gpbShikinguriJikokinyu2.SupportThemes = False
        Me.gpbShikinguriJikokinyu2.TabIndex = 0
        Me.gpbShikinguriJikokinyu2.Text = "資金繰りと自己金融力No.２"
        '
        'pnlKbShikinguri2KessanShiwakeKbn
        '
        Me.pnlKbShikinguri2KessanShiwakeKbn.Controls.Add(Me.optKbShikinguri2KessanShiwakeKbn0)
        Me.pnlKbShikinguri2KessanShiwakeKbn.Controls.Add(Me.optKbShikinguri2KessanShiwakeKbn1)
        Me.pnlKbShikinguri2KessanShiwakeKbn.Location = New System.Drawing.Point(136, 48)
        Me.pnlKbShikinguri2KessanShiwakeKbn.Name = "pnlKbShikinguri2KessanShiwakeKbn"
        Me.pnlKbShikinguri2KessanShiwakeKbn.Size = New System.Drawing.Size(152, 20)
        Me.pnlKbShikinguri2KessanShiwakeKbn.TabIndex = 9
        '
        'optKbShikinguri2KessanShiwakeKbn0
        '
        Me.optKbShikinguri2KessanShiwakeKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbShikinguri2KessanShiwakeKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKbShikinguri2KessanShiwakeKbn0.Name = "optKbShikinguri2KessanShiwakeKbn0"
        Me.optKbShikinguri2KessanShiwakeKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optKbShikinguri2KessanShiwakeKbn0.TabIndex = 1
        Me.optKbShikinguri2KessanShiwakeKbn0.Text = "含まない"
        '
        'optKbShikinguri2KessanShiwakeKbn1
        '
        Me.optKbShikinguri2KessanShiwakeKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbShikinguri2KessanShiwakeKbn1.Location = New System.Drawing.Point(88, 0)
        Me.optKbShikinguri2KessanShiwakeKbn1.Name = "optKbShikinguri2KessanShiwakeKbn1"
        Me.optKbShikinguri2KessanShiwakeKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optKbShikinguri2KessanShiwakeKbn1.TabIndex = 0
        Me.optKbShikinguri2KessanShiwakeKbn1.Text = "含む"
        '
        'uclKbShikinguri2KessanShiwakeKbn
        '
        Me.uclKbShikinguri2KessanShiwakeKbn.Location = New System.Drawing.Point(16, 48)
        Me.uclKbShikinguri2KessanShiwakeKbn.Name = "uclKbShikinguri2KessanShiwakeKbn"
        Me.uclKbShikinguri2KessanShiwakeKbn.Size = New System.Drawing.Size(112, 20)
        Me.uclKbShikinguri2KessanShiwakeKbn.TabIndex = 5
        Me.uclKbShikinguri2KessanShiwakeKbn.TabStop = False
        Me.uclKbShikinguri2KessanShiwakeKbn.Text = "決算仕訳"
        '
        'chkKbShikinguri2OutputKbn
        '
        Me.chkKbShikinguri2OutputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkKbShikinguri2OutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.chkKbShikinguri2OutputKbn.Name = "chkKbShikinguri2OutputKbn"
        Me.chkKbShikinguri2OutputKbn.Size = New System.Drawing.Size(176, 20)
        Me.chkKbShikinguri2OutputKbn.TabIndex = 0
        Me.chkKbShikinguri2OutputKbn.Text = "経営分析資料出力する"
        '
        'frmZaiFw2ShikinguriJikokinyu2YoshikiSettei
        '
        Me.Controls.Add(Me.gpbShikinguriJikokinyu2)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2ShikinguriJikokinyu2YoshikiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbShikinguriJikokinyu2, 0)
        CType(Me.gpbShikinguriJikokinyu2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShikinguriJikokinyu2.ResumeLayout(False)
        Me.pnlKbShikinguri2KessanShiwakeKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
