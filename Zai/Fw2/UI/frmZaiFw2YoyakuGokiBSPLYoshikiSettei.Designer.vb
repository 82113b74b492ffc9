<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFw2YoyakuGokiBSPLYoshikiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    Friend WithEvents gpbYoyakuGokiBSPL As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlKbYoyaku5kiSuseiKijunNen As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKbYoyaku5kiSuseiKijunNen3 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKbYoyaku5kiSuseiKijunNen2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKbYoyaku5kiSuseiKijunNen1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKbYoyaku5kiSuseiKijunNen0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKbYoyaku5kiKessanShiwakeKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKbYoyaku5kiKessanShiwakeKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKbYoyaku5kiKessanShiwakeKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKbYoyaku5kiKessanShiwakeKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents chkKbYoyaku5kiOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents pnlKbYoyaku5kiZennnenOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKbYoyaku5kiZennnenOutput1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKbYoyaku5kiZennnenOutput0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKbYoyaku5kiSuseiKijunNen As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKbYoyaku5kiZennnenOutput As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim appearance2 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbYoyakuGokiBSPL = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlKbYoyaku5kiSuseiKijunNen = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKbYoyaku5kiSuseiKijunNen3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKbYoyaku5kiSuseiKijunNen2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKbYoyaku5kiSuseiKijunNen1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKbYoyaku5kiSuseiKijunNen0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKbYoyaku5kiKessanShiwakeKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKbYoyaku5kiKessanShiwakeKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKbYoyaku5kiKessanShiwakeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKbYoyaku5kiKessanShiwakeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.chkKbYoyaku5kiOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.pnlKbYoyaku5kiZennnenOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKbYoyaku5kiZennnenOutput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKbYoyaku5kiZennnenOutput0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKbYoyaku5kiSuseiKijunNen = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKbYoyaku5kiZennnenOutput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        CType(Me.gpbYoyakuGokiBSPL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbYoyakuGokiBSPL.SuspendLayout()
        Me.pnlKbYoyaku5kiSuseiKijunNen.SuspendLayout()
        Me.pnlKbYoyaku5kiKessanShiwakeKbn.SuspendLayout()
        Me.pnlKbYoyaku5kiZennnenOutput.SuspendLayout()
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
        Me.uclFixGuide.TabIndex = 76
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle
        '
        appearance1.TextVAlign = Global.Infragistics.Win.VAlign.Middle
        Me.lblTitle.Appearance = appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(256, 20)
        Me.lblTitle.TabIndex = 77
        Me.lblTitle.Text = "要約五期対比ＢＳ／ＰＬ出力様式設定"
        '
        'gpbYoyakuGokiBSPL
        '
        Me.gpbYoyakuGokiBSPL.Controls.Add(Me.pnlKbYoyaku5kiSuseiKijunNen)
        Me.gpbYoyakuGokiBSPL.Controls.Add(Me.uclKbYoyaku5kiKessanShiwakeKbn)
        Me.gpbYoyakuGokiBSPL.Controls.Add(Me.pnlKbYoyaku5kiKessanShiwakeKbn)
        Me.gpbYoyakuGokiBSPL.Controls.Add(Me.chkKbYoyaku5kiOutputKbn)
        Me.gpbYoyakuGokiBSPL.Controls.Add(Me.pnlKbYoyaku5kiZennnenOutput)
        Me.gpbYoyakuGokiBSPL.Controls.Add(Me.uclKbYoyaku5kiSuseiKijunNen)
        Me.gpbYoyakuGokiBSPL.Controls.Add(Me.uclKbYoyaku5kiZennnenOutput)
        Me.gpbYoyakuGokiBSPL.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbYoyakuGokiBSPL.HeaderAppearance = appearance2
        Me.gpbYoyakuGokiBSPL.Location = New System.Drawing.Point(24, 32)
        Me.gpbYoyakuGokiBSPL.Name = "gpbYoyakuGokiBSPL"
        Me.gpbYoyakuGokiBSPL.Size = New System.Drawing.Size(552, 128)
        Me.gpbYoyakuGokiBSPL.SupportThemes = False
        Me.gpbYoyakuGokiBSPL.TabIndex = 0
        Me.gpbYoyakuGokiBSPL.Text = "要約五期対比ＢＳ／ＰＬ"
        '
        'pnlKbYoyaku5kiSuseiKijunNen
        '
        Me.pnlKbYoyaku5kiSuseiKijunNen.Controls.Add(Me.optKbYoyaku5kiSuseiKijunNen3)
        Me.pnlKbYoyaku5kiSuseiKijunNen.Controls.Add(Me.optKbYoyaku5kiSuseiKijunNen2)
        Me.pnlKbYoyaku5kiSuseiKijunNen.Controls.Add(Me.optKbYoyaku5kiSuseiKijunNen1)
        Me.pnlKbYoyaku5kiSuseiKijunNen.Controls.Add(Me.optKbYoyaku5kiSuseiKijunNen0)
        Me.pnlKbYoyaku5kiSuseiKijunNen.Location = New System.Drawing.Point(160, 72)
        Me.pnlKbYoyaku5kiSuseiKijunNen.Name = "pnlKbYoyaku5kiSuseiKijunNen"
        Me.pnlKbYoyaku5kiSuseiKijunNen.Size = New System.Drawing.Size(384, 20)
        Me.pnlKbYoyaku5kiSuseiKijunNen.TabIndex = 2
        '
        'optKbYoyaku5kiSuseiKijunNen3
        '
        Me.optKbYoyaku5kiSuseiKijunNen3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbYoyaku5kiSuseiKijunNen3.Location = New System.Drawing.Point(304, 0)
        Me.optKbYoyaku5kiSuseiKijunNen3.Name = "optKbYoyaku5kiSuseiKijunNen3"
        Me.optKbYoyaku5kiSuseiKijunNen3.Size = New System.Drawing.Size(72, 20)
        Me.optKbYoyaku5kiSuseiKijunNen3.TabIndex = 3
        Me.optKbYoyaku5kiSuseiKijunNen3.Text = "４期前"
        '
        'optKbYoyaku5kiSuseiKijunNen2
        '
        Me.optKbYoyaku5kiSuseiKijunNen2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbYoyaku5kiSuseiKijunNen2.Location = New System.Drawing.Point(208, 0)
        Me.optKbYoyaku5kiSuseiKijunNen2.Name = "optKbYoyaku5kiSuseiKijunNen2"
        Me.optKbYoyaku5kiSuseiKijunNen2.Size = New System.Drawing.Size(72, 20)
        Me.optKbYoyaku5kiSuseiKijunNen2.TabIndex = 2
        Me.optKbYoyaku5kiSuseiKijunNen2.Text = "３期前"
        '
        'optKbYoyaku5kiSuseiKijunNen1
        '
        Me.optKbYoyaku5kiSuseiKijunNen1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbYoyaku5kiSuseiKijunNen1.Location = New System.Drawing.Point(104, 0)
        Me.optKbYoyaku5kiSuseiKijunNen1.Name = "optKbYoyaku5kiSuseiKijunNen1"
        Me.optKbYoyaku5kiSuseiKijunNen1.Size = New System.Drawing.Size(72, 20)
        Me.optKbYoyaku5kiSuseiKijunNen1.TabIndex = 1
        Me.optKbYoyaku5kiSuseiKijunNen1.Text = "前々期"
        '
        'optKbYoyaku5kiSuseiKijunNen0
        '
        Me.optKbYoyaku5kiSuseiKijunNen0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbYoyaku5kiSuseiKijunNen0.Location = New System.Drawing.Point(0, 0)
        Me.optKbYoyaku5kiSuseiKijunNen0.Name = "optKbYoyaku5kiSuseiKijunNen0"
        Me.optKbYoyaku5kiSuseiKijunNen0.Size = New System.Drawing.Size(56, 20)
        Me.optKbYoyaku5kiSuseiKijunNen0.TabIndex = 0
        Me.optKbYoyaku5kiSuseiKijunNen0.Text = "前期"
        '
        'uclKbYoyaku5kiKessanShiwakeKbn
        '
        Me.uclKbYoyaku5kiKessanShiwakeKbn.Location = New System.Drawing.Point(16, 96)
        Me.uclKbYoyaku5kiKessanShiwakeKbn.Name = "uclKbYoyaku5kiKessanShiwakeKbn"
        Me.uclKbYoyaku5kiKessanShiwakeKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclKbYoyaku5kiKessanShiwakeKbn.TabIndex = 5
        Me.uclKbYoyaku5kiKessanShiwakeKbn.TabStop = False
        Me.uclKbYoyaku5kiKessanShiwakeKbn.Text = "決算仕訳"
        '
        'pnlKbYoyaku5kiKessanShiwakeKbn
        '
        Me.pnlKbYoyaku5kiKessanShiwakeKbn.Controls.Add(Me.optKbYoyaku5kiKessanShiwakeKbn1)
        Me.pnlKbYoyaku5kiKessanShiwakeKbn.Controls.Add(Me.optKbYoyaku5kiKessanShiwakeKbn0)
        Me.pnlKbYoyaku5kiKessanShiwakeKbn.Location = New System.Drawing.Point(160, 96)
        Me.pnlKbYoyaku5kiKessanShiwakeKbn.Name = "pnlKbYoyaku5kiKessanShiwakeKbn"
        Me.pnlKbYoyaku5kiKessanShiwakeKbn.Size = New System.Drawing.Size(384, 20)
        Me.pnlKbYoyaku5kiKessanShiwakeKbn.TabIndex = 3
        '
        'optKbYoyaku5kiKessanShiwakeKbn1
        '
        Me.optKbYoyaku5kiKessanShiwakeKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbYoyaku5kiKessanShiwakeKbn1.Location = New System.Drawing.Point(104, 0)
        Me.optKbYoyaku5kiKessanShiwakeKbn1.Name = "optKbYoyaku5kiKessanShiwakeKbn1"
        Me.optKbYoyaku5kiKessanShiwakeKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optKbYoyaku5kiKessanShiwakeKbn1.TabIndex = 1
        Me.optKbYoyaku5kiKessanShiwakeKbn1.Text = "含む"
        '
        'optKbYoyaku5kiKessanShiwakeKbn0
        '
        Me.optKbYoyaku5kiKessanShiwakeKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbYoyaku5kiKessanShiwakeKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKbYoyaku5kiKessanShiwakeKbn0.Name = "optKbYoyaku5kiKessanShiwakeKbn0"
        Me.optKbYoyaku5kiKessanShiwakeKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optKbYoyaku5kiKessanShiwakeKbn0.TabIndex = 0
        Me.optKbYoyaku5kiKessanShiwakeKbn0.Text = "含まない"
        '
        'chkKbYoyaku5kiOutputKbn
        '
        Me.chkKbYoyaku5kiOutputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkKbYoyaku5kiOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.chkKbYoyaku5kiOutputKbn.Name = "chkKbYoyaku5kiOutputKbn"
        Me.chkKbYoyaku5kiOutputKbn.Size = New System.Drawing.Size(176, 20)
        Me.chkKbYoyaku5kiOutputKbn.TabIndex = 0
        Me.chkKbYoyaku5kiOutputKbn.Text = "経営分析資料出力する"
        '
        'pnlKbYoyaku5kiZennnenOutput
        '
        Me.pnlKbYoyaku5kiZennnenOutput.Controls.Add(Me.optKbYoyaku5kiZennnenOutput1)
        Me.pnlKbYoyaku5kiZennnenOutput.Controls.Add(Me.optKbYoyaku5kiZennnenOutput0)
        Me.pnlKbYoyaku5kiZennnenOutput.Location = New System.Drawing.Point(160, 48)
        Me.pnlKbYoyaku5kiZennnenOutput.Name = "pnlKbYoyaku5kiZennnenOutput"
        Me.pnlKbYoyaku5kiZennnenOutput.Size = New System.Drawing.Size(384, 20)
        Me.pnlKbYoyaku5kiZennnenOutput.TabIndex = 1
        '
        'optKbYoyaku5kiZennnenOutput1
        '
        Me.optKbYoyaku5kiZennnenOutput1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbYoyaku5kiZennnenOutput1.Location = New System.Drawing.Point(104, 0)
        Me.optKbYoyaku5kiZennnenOutput1.Name = "optKbYoyaku5kiZennnenOutput1"
        Me.optKbYoyaku5kiZennnenOutput1.Size = New System.Drawing.Size(176, 20)
        Me.optKbYoyaku5kiZennnenOutput1.TabIndex = 1
        Me.optKbYoyaku5kiZennnenOutput1.Text = "各期同月残高"
        '
        'optKbYoyaku5kiZennnenOutput0
        '
        Me.optKbYoyaku5kiZennnenOutput0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbYoyaku5kiZennnenOutput0.Location = New System.Drawing.Point(0, 0)
        Me.optKbYoyaku5kiZennnenOutput0.Name = "optKbYoyaku5kiZennnenOutput0"
        Me.optKbYoyaku5kiZennnenOutput0.Size = New System.Drawing.Size(104, 20)
        Me.optKbYoyaku5kiZennnenOutput0.TabIndex = 0
        Me.optKbYoyaku5kiZennnenOutput0.Text = "各期末残高"
        '
        'uclKbYoyaku5kiSuseiKijunNen
        '
        Me.uclKbYoyaku5kiSuseiKijunNen.Location = New System.Drawing.Point(16, 72)
        Me.uclKbYoyaku5kiSuseiKijunNen.Name = "uclKbYoyaku5kiSuseiKijunNen"
        Me.uclKbYoyaku5kiSuseiKijunNen.Size = New System.Drawing.Size(136, 20)
        Me.uclKbYoyaku5kiSuseiKijunNen.TabIndex = 6
        Me.uclKbYoyaku5kiSuseiKijunNen.TabStop = False
        Me.uclKbYoyaku5kiSuseiKijunNen.Text = "すう勢基準"
        '
        'uclKbYoyaku5kiZennnenOutput
        '
        Me.uclKbYoyaku5kiZennnenOutput.Location = New System.Drawing.Point(16, 48)
        Me.uclKbYoyaku5kiZennnenOutput.Name = "uclKbYoyaku5kiZennnenOutput"
        Me.uclKbYoyaku5kiZennnenOutput.Size = New System.Drawing.Size(136, 20)
        Me.uclKbYoyaku5kiZennnenOutput.TabIndex = 2
        Me.uclKbYoyaku5kiZennnenOutput.TabStop = False
        Me.uclKbYoyaku5kiZennnenOutput.Text = "前期以前金額"
        '
        'frmZaiFw2YoyakuGokiBSPLYoshikiSettei
        '
        Me.Controls.Add(Me.gpbYoyakuGokiBSPL)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2YoyakuGokiBSPLYoshikiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbYoyakuGokiBSPL, 0)
        CType(Me.gpbYoyakuGokiBSPL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbYoyakuGokiBSPL.ResumeLayout(False)
        Me.pnlKbYoyaku5kiSuseiKijunNen.ResumeLayout(False)
        Me.pnlKbYoyaku5kiKessanShiwakeKbn.ResumeLayout(False)
        Me.pnlKbYoyaku5kiZennnenOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
