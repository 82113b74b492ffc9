Partial Class frmZaiFw2ShikinguriJikokinyu1YoshikiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    Public Sub New()

        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Protected Overrides Overloads Sub Dispose(ByVal disposing As Boolean)

        If disposing Then

            If Not (components Is Nothing) Then

                components.Dispose()

            End If

        End If

        MyBase.Dispose(disposing)

    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlKbShikinguri1KessanShiwakeKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKbShikinguri1KessanShiwakeKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKbShikinguri1KessanShiwakeKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKbShikinguri1KessanShiwakeKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents chkKbShikinguri1OutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents gpbShikinguriJikokinyu1 As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbShikinguriJikokinyu1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlKbShikinguri1KessanShiwakeKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKbShikinguri1KessanShiwakeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKbShikinguri1KessanShiwakeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKbShikinguri1KessanShiwakeKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.chkKbShikinguri1OutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        CType(Me.gpbShikinguriJikokinyu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShikinguriJikokinyu1.SuspendLayout()
        Me.pnlKbShikinguri1KessanShiwakeKbn.SuspendLayout()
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
        Me.uclFixGuide.TabIndex = 72
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle
        '
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(280, 20)
        Me.lblTitle.TabIndex = 73
        Me.lblTitle.Text = "資金繰りと自己金融力No.１出力様式設定"
        '
        'gpbShikinguriJikokinyu1
        '
        Me.gpbShikinguriJikokinyu1.Controls.Add(Me.pnlKbShikinguri1KessanShiwakeKbn)
        Me.gpbShikinguriJikokinyu1.Controls.Add(Me.uclKbShikinguri1KessanShiwakeKbn)
        Me.gpbShikinguriJikokinyu1.Controls.Add(Me.chkKbShikinguri1OutputKbn)
        Me.gpbShikinguriJikokinyu1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbShikinguriJikokinyu1.HeaderAppearance = Appearance2
        Me.gpbShikinguriJikokinyu1.Location = New System.Drawing.Point(24, 32)
        Me.gpbShikinguriJikokinyu1.Name = "gpbShikinguriJikokinyu1"
        Me.gpbShikinguriJikokinyu1.Size = New System.Drawing.Size(296, 80)
        Me.gpbShikinguriJikokinyu1.SupportThemes = False
        Me.gpbShikinguriJikokinyu1.TabIndex = 0
        Me.gpbShikinguriJikokinyu1.Text = "資金繰りと自己金融力No.１"
        '
        'pnlKbShikinguri1KessanShiwakeKbn
        '
        Me.pnlKbShikinguri1KessanShiwakeKbn.Controls.Add(Me.optKbShikinguri1KessanShiwakeKbn0)
        Me.pnlKbShikinguri1KessanShiwakeKbn.Controls.Add(Me.optKbShikinguri1KessanShiwakeKbn1)
        Me.pnlKbShikinguri1KessanShiwakeKbn.Location = New System.Drawing.Point(136, 48)
        Me.pnlKbShikinguri1KessanShiwakeKbn.Name = "pnlKbShikinguri1KessanShiwakeKbn"
        Me.pnlKbShikinguri1KessanShiwakeKbn.Size = New System.Drawing.Size(152, 20)
        Me.pnlKbShikinguri1KessanShiwakeKbn.TabIndex = 8
        '
        'optKbShikinguri1KessanShiwakeKbn0
        '
        Me.optKbShikinguri1KessanShiwakeKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbShikinguri1KessanShiwakeKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKbShikinguri1KessanShiwakeKbn0.Name = "optKbShikinguri1KessanShiwakeKbn0"
        Me.optKbShikinguri1KessanShiwakeKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optKbShikinguri1KessanShiwakeKbn0.TabIndex = 1
        Me.optKbShikinguri1KessanShiwakeKbn0.Text = "含まない"
        '
        'optKbShikinguri1KessanShiwakeKbn1
        '
        Me.optKbShikinguri1KessanShiwakeKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbShikinguri1KessanShiwakeKbn1.Location = New System.Drawing.Point(88, 0)
        Me.optKbShikinguri1KessanShiwakeKbn1.Name = "optKbShikinguri1KessanShiwakeKbn1"
        Me.optKbShikinguri1KessanShiwakeKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optKbShikinguri1KessanShiwakeKbn1.TabIndex = 0
        Me.optKbShikinguri1KessanShiwakeKbn1.Text = "含む"
        '
        'uclKbShikinguri1KessanShiwakeKbn
        '
        Me.uclKbShikinguri1KessanShiwakeKbn.Location = New System.Drawing.Point(16, 48)
        Me.uclKbShikinguri1KessanShiwakeKbn.Name = "uclKbShikinguri1KessanShiwakeKbn"
        Me.uclKbShikinguri1KessanShiwakeKbn.Size = New System.Drawing.Size(112, 20)
        Me.uclKbShikinguri1KessanShiwakeKbn.TabIndex = 5
        Me.uclKbShikinguri1KessanShiwakeKbn.TabStop = False
        Me.uclKbShikinguri1KessanShiwakeKbn.Text = "決算仕訳"
        '
        'chkKbShikinguri1OutputKbn
        '
        Me.chkKbShikinguri1OutputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkKbShikinguri1OutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.chkKbShikinguri1OutputKbn.Name = "chkKbShikinguri1OutputKbn"
        Me.chkKbShikinguri1OutputKbn.Size = New System.Drawing.Size(176, 20)
        Me.chkKbShikinguri1OutputKbn.TabIndex = 0
        Me.chkKbShikinguri1OutputKbn.Text = "経営分析資料出力する"
        '
        'frmZaiFw2ShikinguriJikokinyu1YoshikiSettei
        '
        Me.Controls.Add(Me.gpbShikinguriJikokinyu1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2ShikinguriJikokinyu1YoshikiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbShikinguriJikokinyu1, 0)
        CType(Me.gpbShikinguriJikokinyu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShikinguriJikokinyu1.ResumeLayout(False)
        Me.pnlKbShikinguri1KessanShiwakeKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
