Partial Class frmZaiFw2NikiHikakuTaishakuSettei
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.gpbNikiHikakuTaishakuTanniKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optNikiHikakuTaishakuTanniKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNikiHikakuTaishakuTanniKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbNikiHikakuTaishakuKessanShiwakeKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optNikiHikakuTaishakuKessanShiwakeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNikiHikakuTaishakuKessanShiwakeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbNikiHikakuTaishakuZenkiOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optNikiHikakuTaishakuZenkiOutput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNikiHikakuTaishakuZenkiOutput0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        CType(Me.gpbNikiHikakuTaishakuTanniKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNikiHikakuTaishakuTanniKbn.SuspendLayout()
        CType(Me.gpbNikiHikakuTaishakuKessanShiwakeKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNikiHikakuTaishakuKessanShiwakeKbn.SuspendLayout()
        CType(Me.gpbNikiHikakuTaishakuZenkiOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNikiHikakuTaishakuZenkiOutput.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.TabIndex = 4
        '
        'lblTitle
        '
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Bottom
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(296, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "二期比較貸借対照表出力様式設定"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclFixGuide.Dock = System.Windows.Forms.DockStyle.None
        Me.uclFixGuide.DockPadding.All = 1
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 6
        Me.uclFixGuide.TabStop = False
        '
        'gpbNikiHikakuTaishakuTanniKbn
        '
        Me.gpbNikiHikakuTaishakuTanniKbn.Controls.Add(Me.optNikiHikakuTaishakuTanniKbn1)
        Me.gpbNikiHikakuTaishakuTanniKbn.Controls.Add(Me.optNikiHikakuTaishakuTanniKbn0)
        Me.gpbNikiHikakuTaishakuTanniKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbNikiHikakuTaishakuTanniKbn.HeaderAppearance = Appearance2
        Me.gpbNikiHikakuTaishakuTanniKbn.Location = New System.Drawing.Point(24, 104)
        Me.gpbNikiHikakuTaishakuTanniKbn.Name = "gpbNikiHikakuTaishakuTanniKbn"
        Me.gpbNikiHikakuTaishakuTanniKbn.Size = New System.Drawing.Size(312, 56)
        Me.gpbNikiHikakuTaishakuTanniKbn.SupportThemes = False
        Me.gpbNikiHikakuTaishakuTanniKbn.TabIndex = 2
        Me.gpbNikiHikakuTaishakuTanniKbn.Text = "予約印刷時の出力単位"
        '
        'optNikiHikakuTaishakuTanniKbn1
        '
        Me.optNikiHikakuTaishakuTanniKbn1.Location = New System.Drawing.Point(128, 24)
        Me.optNikiHikakuTaishakuTanniKbn1.Name = "optNikiHikakuTaishakuTanniKbn1"
        Me.optNikiHikakuTaishakuTanniKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optNikiHikakuTaishakuTanniKbn1.TabIndex = 1
        Me.optNikiHikakuTaishakuTanniKbn1.Text = "千円"
        '
        'optNikiHikakuTaishakuTanniKbn0
        '
        Me.optNikiHikakuTaishakuTanniKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optNikiHikakuTaishakuTanniKbn0.Name = "optNikiHikakuTaishakuTanniKbn0"
        Me.optNikiHikakuTaishakuTanniKbn0.Size = New System.Drawing.Size(40, 20)
        Me.optNikiHikakuTaishakuTanniKbn0.TabIndex = 0
        Me.optNikiHikakuTaishakuTanniKbn0.Text = "円"
        '
        'gpbNikiHikakuTaishakuKessanShiwakeKbn
        '
        Me.gpbNikiHikakuTaishakuKessanShiwakeKbn.Controls.Add(Me.optNikiHikakuTaishakuKessanShiwakeKbn1)
        Me.gpbNikiHikakuTaishakuKessanShiwakeKbn.Controls.Add(Me.optNikiHikakuTaishakuKessanShiwakeKbn0)
        Me.gpbNikiHikakuTaishakuKessanShiwakeKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbNikiHikakuTaishakuKessanShiwakeKbn.HeaderAppearance = Appearance3
        Me.gpbNikiHikakuTaishakuKessanShiwakeKbn.Location = New System.Drawing.Point(24, 32)
        Me.gpbNikiHikakuTaishakuKessanShiwakeKbn.Name = "gpbNikiHikakuTaishakuKessanShiwakeKbn"
        Me.gpbNikiHikakuTaishakuKessanShiwakeKbn.Size = New System.Drawing.Size(312, 56)
        Me.gpbNikiHikakuTaishakuKessanShiwakeKbn.SupportThemes = False
        Me.gpbNikiHikakuTaishakuKessanShiwakeKbn.TabIndex = 1
        Me.gpbNikiHikakuTaishakuKessanShiwakeKbn.Text = "予約印刷時の決算仕訳"
        '
        'optNikiHikakuTaishakuKessanShiwakeKbn1
        '
        Me.optNikiHikakuTaishakuKessanShiwakeKbn1.Location = New System.Drawing.Point(128, 24)
        Me.optNikiHikakuTaishakuKessanShiwakeKbn1.Name = "optNikiHikakuTaishakuKessanShiwakeKbn1"
        Me.optNikiHikakuTaishakuKessanShiwakeKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optNikiHikakuTaishakuKessanShiwakeKbn1.TabIndex = 1
        Me.optNikiHikakuTaishakuKessanShiwakeKbn1.Text = "含まない"
        '
        'optNikiHikakuTaishakuKessanShiwakeKbn0
        '
        Me.optNikiHikakuTaishakuKessanShiwakeKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optNikiHikakuTaishakuKessanShiwakeKbn0.Name = "optNikiHikakuTaishakuKessanShiwakeKbn0"
        Me.optNikiHikakuTaishakuKessanShiwakeKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optNikiHikakuTaishakuKessanShiwakeKbn0.TabIndex = 0
        Me.optNikiHikakuTaishakuKessanShiwakeKbn0.Text = "含む"
        '
        'gpbNikiHikakuTaishakuZenkiOutput
        '
        Me.gpbNikiHikakuTaishakuZenkiOutput.Controls.Add(Me.optNikiHikakuTaishakuZenkiOutput1)
        Me.gpbNikiHikakuTaishakuZenkiOutput.Controls.Add(Me.optNikiHikakuTaishakuZenkiOutput0)
        Me.gpbNikiHikakuTaishakuZenkiOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbNikiHikakuTaishakuZenkiOutput.HeaderAppearance = Appearance4
        Me.gpbNikiHikakuTaishakuZenkiOutput.Location = New System.Drawing.Point(24, 176)
        Me.gpbNikiHikakuTaishakuZenkiOutput.Name = "gpbNikiHikakuTaishakuZenkiOutput"
        Me.gpbNikiHikakuTaishakuZenkiOutput.Size = New System.Drawing.Size(312, 56)
        Me.gpbNikiHikakuTaishakuZenkiOutput.SupportThemes = False
        Me.gpbNikiHikakuTaishakuZenkiOutput.TabIndex = 3
        Me.gpbNikiHikakuTaishakuZenkiOutput.Text = "前期金額"
        '
        'optNikiHikakuTaishakuZenkiOutput1
        '
        Me.optNikiHikakuTaishakuZenkiOutput1.Location = New System.Drawing.Point(128, 24)
        Me.optNikiHikakuTaishakuZenkiOutput1.Name = "optNikiHikakuTaishakuZenkiOutput1"
        Me.optNikiHikakuTaishakuZenkiOutput1.Size = New System.Drawing.Size(176, 20)
        Me.optNikiHikakuTaishakuZenkiOutput1.TabIndex = 1
        Me.optNikiHikakuTaishakuZenkiOutput1.Text = "同月残高"
        '
        'optNikiHikakuTaishakuZenkiOutput0
        '
        Me.optNikiHikakuTaishakuZenkiOutput0.Location = New System.Drawing.Point(16, 24)
        Me.optNikiHikakuTaishakuZenkiOutput0.Name = "optNikiHikakuTaishakuZenkiOutput0"
        Me.optNikiHikakuTaishakuZenkiOutput0.Size = New System.Drawing.Size(104, 20)
        Me.optNikiHikakuTaishakuZenkiOutput0.TabIndex = 0
        Me.optNikiHikakuTaishakuZenkiOutput0.Text = "期末残高"
        '
        'frmZaiFw2NikiHikakuTaishakuSettei
        '
        Me.Controls.Add(Me.gpbNikiHikakuTaishakuZenkiOutput)
        Me.Controls.Add(Me.gpbNikiHikakuTaishakuTanniKbn)
        Me.Controls.Add(Me.gpbNikiHikakuTaishakuKessanShiwakeKbn)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2NikiHikakuTaishakuSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbNikiHikakuTaishakuKessanShiwakeKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbNikiHikakuTaishakuTanniKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbNikiHikakuTaishakuZenkiOutput, 0)
        CType(Me.gpbNikiHikakuTaishakuTanniKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNikiHikakuTaishakuTanniKbn.ResumeLayout(False)
        CType(Me.gpbNikiHikakuTaishakuKessanShiwakeKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNikiHikakuTaishakuKessanShiwakeKbn.ResumeLayout(False)
        CType(Me.gpbNikiHikakuTaishakuZenkiOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNikiHikakuTaishakuZenkiOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbNikiHikakuTaishakuTanniKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optNikiHikakuTaishakuTanniKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikiHikakuTaishakuTanniKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbNikiHikakuTaishakuKessanShiwakeKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optNikiHikakuTaishakuKessanShiwakeKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikiHikakuTaishakuKessanShiwakeKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbNikiHikakuTaishakuZenkiOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optNikiHikakuTaishakuZenkiOutput1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikiHikakuTaishakuZenkiOutput0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton

End Class
