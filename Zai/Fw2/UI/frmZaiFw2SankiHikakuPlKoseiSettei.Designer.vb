Imports Jalnorex.Ixvorio.Framework.UI

Partial Class frmZaiFw2SankiHikakuPlKoseiSettei
    Inherits TreePageBase2
    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Private WithEvents lblTitle As JalnorexLabel
    Private WithEvents gpbKessanShiwake As JalnorexGroupBox
    Private WithEvents uclFixGuide As JalnorexFixGuide
    Private WithEvents gpbKingakuTanni As JalnorexGroupBox
    Private WithEvents gpbSankiHikakuPlKosei As JalnorexGroupBox
    Private WithEvents chkKbSankiPLGraphOutputKbn As JalnorexCheckEditor
    Private WithEvents gpbZenkiizenKingaku As JalnorexGroupBox
    Private WithEvents optSankiPLKoseizuZenkiOutput1 As JalnorexRadioButton
    Private WithEvents optSankiPLKoseizuZenkiOutput0 As JalnorexRadioButton
    Private WithEvents optSankiPLKoseizuTanniKbn1 As JalnorexRadioButton
    Private WithEvents optSankiPLKoseizuTanniKbn0 As JalnorexRadioButton
    Private WithEvents optSankiPLKoseizuKessanShiwakeKbn1 As JalnorexRadioButton
    Private WithEvents optSankiPLKoseizuKessanShiwakeKbn0 As JalnorexRadioButton
    Friend WithEvents gpbYoyakuKeieiOutput As JalnorexGroupBox

#Region " Windows フォーム デザイナで生成されたコード "

    'Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.gpbZenkiizenKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optSankiPLKoseizuZenkiOutput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSankiPLKoseizuZenkiOutput0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbKingakuTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optSankiPLKoseizuTanniKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSankiPLKoseizuTanniKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optSankiPLKoseizuKessanShiwakeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSankiPLKoseizuKessanShiwakeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbSankiHikakuPlKosei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.chkKbSankiPLGraphOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.gpbYoyakuKeieiOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        CType(Me.gpbZenkiizenKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbZenkiizenKingaku.SuspendLayout()
        CType(Me.gpbKingakuTanni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKingakuTanni.SuspendLayout()
        CType(Me.gpbKessanShiwake, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanShiwake.SuspendLayout()
        CType(Me.gpbSankiHikakuPlKosei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSankiHikakuPlKosei.SuspendLayout()
        CType(Me.gpbYoyakuKeieiOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbYoyakuKeieiOutput.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.TabIndex = 6
        '
        'uclFixGuide
        '
        Me.uclFixGuide.DockPadding.All = 1
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 4
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle
        '
        Appearance47.TextVAlign = Infragistics.Win.VAlign.Bottom
        Me.lblTitle.Appearance = Appearance47
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(232, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "三期比較ＰＬ構成図出力様式設定"
        '
        'gpbZenkiizenKingaku
        '
        Me.gpbZenkiizenKingaku.Controls.Add(Me.optSankiPLKoseizuZenkiOutput1)
        Me.gpbZenkiizenKingaku.Controls.Add(Me.optSankiPLKoseizuZenkiOutput0)
        Me.gpbZenkiizenKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance48.ForeColor = System.Drawing.Color.Blue
        Me.gpbZenkiizenKingaku.HeaderAppearance = Appearance48
        Me.gpbZenkiizenKingaku.Location = New System.Drawing.Point(24, 208)
        Me.gpbZenkiizenKingaku.Name = "gpbZenkiizenKingaku"
        Me.gpbZenkiizenKingaku.Size = New System.Drawing.Size(264, 56)
        Me.gpbZenkiizenKingaku.SupportThemes = False
        Me.gpbZenkiizenKingaku.TabIndex = 4
        Me.gpbZenkiizenKingaku.Text = "前期以前金額"
        '
        'optSankiPLKoseizuZenkiOutput1
        '
        Me.optSankiPLKoseizuZenkiOutput1.Location = New System.Drawing.Point(132, 24)
        Me.optSankiPLKoseizuZenkiOutput1.Name = "optSankiPLKoseizuZenkiOutput1"
        Me.optSankiPLKoseizuZenkiOutput1.Size = New System.Drawing.Size(118, 24)
        Me.optSankiPLKoseizuZenkiOutput1.TabIndex = 1
        Me.optSankiPLKoseizuZenkiOutput1.Text = "各期同月残高"
        '
        'optSankiPLKoseizuZenkiOutput0
        '
        Me.optSankiPLKoseizuZenkiOutput0.Checked = True
        Me.optSankiPLKoseizuZenkiOutput0.Location = New System.Drawing.Point(16, 24)
        Me.optSankiPLKoseizuZenkiOutput0.Name = "optSankiPLKoseizuZenkiOutput0"
        Me.optSankiPLKoseizuZenkiOutput0.Size = New System.Drawing.Size(108, 24)
        Me.optSankiPLKoseizuZenkiOutput0.TabIndex = 0
        Me.optSankiPLKoseizuZenkiOutput0.TabStop = True
        Me.optSankiPLKoseizuZenkiOutput0.Text = "各期末残高"
        '
        'gpbKingakuTanni
        '
        Me.gpbKingakuTanni.Controls.Add(Me.optSankiPLKoseizuTanniKbn1)
        Me.gpbKingakuTanni.Controls.Add(Me.optSankiPLKoseizuTanniKbn0)
        Me.gpbKingakuTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance49.ForeColor = System.Drawing.Color.Blue
        Me.gpbKingakuTanni.HeaderAppearance = Appearance49
        Me.gpbKingakuTanni.Location = New System.Drawing.Point(24, 272)
        Me.gpbKingakuTanni.Name = "gpbKingakuTanni"
        Me.gpbKingakuTanni.Size = New System.Drawing.Size(264, 56)
        Me.gpbKingakuTanni.SupportThemes = False
        Me.gpbKingakuTanni.TabIndex = 5
        Me.gpbKingakuTanni.Text = "印刷時の金額単位"
        '
        'optSankiPLKoseizuTanniKbn1
        '
        Me.optSankiPLKoseizuTanniKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optSankiPLKoseizuTanniKbn1.Name = "optSankiPLKoseizuTanniKbn1"
        Me.optSankiPLKoseizuTanniKbn1.Size = New System.Drawing.Size(64, 24)
        Me.optSankiPLKoseizuTanniKbn1.TabIndex = 1
        Me.optSankiPLKoseizuTanniKbn1.Text = "千円"
        '
        'optSankiPLKoseizuTanniKbn0
        '
        Me.optSankiPLKoseizuTanniKbn0.Checked = True
        Me.optSankiPLKoseizuTanniKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optSankiPLKoseizuTanniKbn0.Name = "optSankiPLKoseizuTanniKbn0"
        Me.optSankiPLKoseizuTanniKbn0.Size = New System.Drawing.Size(48, 24)
        Me.optSankiPLKoseizuTanniKbn0.TabIndex = 0
        Me.optSankiPLKoseizuTanniKbn0.TabStop = True
        Me.optSankiPLKoseizuTanniKbn0.Text = "円"
        '
        'gpbKessanShiwake
        '
        Me.gpbKessanShiwake.Controls.Add(Me.optSankiPLKoseizuKessanShiwakeKbn1)
        Me.gpbKessanShiwake.Controls.Add(Me.optSankiPLKoseizuKessanShiwakeKbn0)
        Me.gpbKessanShiwake.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance52.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanShiwake.HeaderAppearance = Appearance52
        Me.gpbKessanShiwake.Location = New System.Drawing.Point(8, 24)
        Me.gpbKessanShiwake.Name = "gpbKessanShiwake"
        Me.gpbKessanShiwake.Size = New System.Drawing.Size(184, 56)
        Me.gpbKessanShiwake.SupportThemes = False
        Me.gpbKessanShiwake.TabIndex = 3
        Me.gpbKessanShiwake.Text = "決算仕訳"
        '
        'optSankiPLKoseizuKessanShiwakeKbn1
        '
        Me.optSankiPLKoseizuKessanShiwakeKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optSankiPLKoseizuKessanShiwakeKbn1.Name = "optSankiPLKoseizuKessanShiwakeKbn1"
        Me.optSankiPLKoseizuKessanShiwakeKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optSankiPLKoseizuKessanShiwakeKbn1.TabIndex = 1
        Me.optSankiPLKoseizuKessanShiwakeKbn1.Text = "含む"
        '
        'optSankiPLKoseizuKessanShiwakeKbn0
        '
        Me.optSankiPLKoseizuKessanShiwakeKbn0.Checked = True
        Me.optSankiPLKoseizuKessanShiwakeKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optSankiPLKoseizuKessanShiwakeKbn0.Name = "optSankiPLKoseizuKessanShiwakeKbn0"
        Me.optSankiPLKoseizuKessanShiwakeKbn0.Size = New System.Drawing.Size(80, 24)
        Me.optSankiPLKoseizuKessanShiwakeKbn0.TabIndex = 0
        Me.optSankiPLKoseizuKessanShiwakeKbn0.TabStop = True
        Me.optSankiPLKoseizuKessanShiwakeKbn0.Text = "含まない"
        '
        'gpbSankiHikakuPlKosei
        '
        Me.gpbSankiHikakuPlKosei.Controls.Add(Me.chkKbSankiPLGraphOutputKbn)
        Me.gpbSankiHikakuPlKosei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Appearance55.ForeColor = System.Drawing.Color.Blue
        Me.gpbSankiHikakuPlKosei.HeaderAppearance = Appearance55
        Me.gpbSankiHikakuPlKosei.Location = New System.Drawing.Point(24, 42)
        Me.gpbSankiHikakuPlKosei.Name = "gpbSankiHikakuPlKosei"
        Me.gpbSankiHikakuPlKosei.Size = New System.Drawing.Size(264, 56)
        Me.gpbSankiHikakuPlKosei.SupportThemes = False
        Me.gpbSankiHikakuPlKosei.TabIndex = 1
        Me.gpbSankiHikakuPlKosei.Text = "経営分析資料出力"
        '
        'chkKbSankiPLGraphOutputKbn
        '
        Me.chkKbSankiPLGraphOutputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkKbSankiPLGraphOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.chkKbSankiPLGraphOutputKbn.Name = "chkKbSankiPLGraphOutputKbn"
        Me.chkKbSankiPLGraphOutputKbn.Size = New System.Drawing.Size(176, 24)
        Me.chkKbSankiPLGraphOutputKbn.TabIndex = 0
        Me.chkKbSankiPLGraphOutputKbn.Text = "経営分析資料出力する"
        '
        'gpbYoyakuKeieiOutput
        '
        Me.gpbYoyakuKeieiOutput.Controls.Add(Me.gpbKessanShiwake)
        Me.gpbYoyakuKeieiOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance54.ForeColor = System.Drawing.Color.Blue
        Me.gpbYoyakuKeieiOutput.HeaderAppearance = Appearance54
        Me.gpbYoyakuKeieiOutput.Location = New System.Drawing.Point(24, 104)
        Me.gpbYoyakuKeieiOutput.Name = "gpbYoyakuKeieiOutput"
        Me.gpbYoyakuKeieiOutput.Size = New System.Drawing.Size(264, 96)
        Me.gpbYoyakuKeieiOutput.SupportThemes = False
        Me.gpbYoyakuKeieiOutput.TabIndex = 2
        Me.gpbYoyakuKeieiOutput.Text = "予約印刷及び経営分析資料出力"
        '
        'frmZaiFw2SankiHikakuPlKoseiSettei
        '
        Me.Controls.Add(Me.gpbYoyakuKeieiOutput)
        Me.Controls.Add(Me.gpbSankiHikakuPlKosei)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.gpbZenkiizenKingaku)
        Me.Controls.Add(Me.gpbKingakuTanni)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2SankiHikakuPlKoseiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbKingakuTanni, 0)
        Me.Controls.SetChildIndex(Me.gpbZenkiizenKingaku, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbSankiHikakuPlKosei, 0)
        Me.Controls.SetChildIndex(Me.gpbYoyakuKeieiOutput, 0)
        CType(Me.gpbZenkiizenKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbZenkiizenKingaku.ResumeLayout(False)
        CType(Me.gpbKingakuTanni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKingakuTanni.ResumeLayout(False)
        CType(Me.gpbKessanShiwake, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanShiwake.ResumeLayout(False)
        CType(Me.gpbSankiHikakuPlKosei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSankiHikakuPlKosei.ResumeLayout(False)
        CType(Me.gpbYoyakuKeieiOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbYoyakuKeieiOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
