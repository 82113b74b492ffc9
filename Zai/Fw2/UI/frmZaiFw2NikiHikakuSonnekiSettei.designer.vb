<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFw2NikiHikakuSonnekiSettei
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.gpbNikiHikakuSonnekiTanniKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optNikiHikakuSonnekiTanniKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNikiHikakuSonnekiTanniKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbNikiHikakuSonnekiKessanShiwakeKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optNikiHikakuSonnekiKessanShiwakeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNikiHikakuSonnekiKessanShiwakeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbNikiHikakuSonnekiZenkiOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optNikiHikakuSonnekiZenkiOutput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNikiHikakuSonnekiZenkiOutput0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbNikiHikakuSonnekiSeizoGenkaKoseihiBunbo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        CType(Me.gpbNikiHikakuSonnekiTanniKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNikiHikakuSonnekiTanniKbn.SuspendLayout()
        CType(Me.gpbNikiHikakuSonnekiKessanShiwakeKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNikiHikakuSonnekiKessanShiwakeKbn.SuspendLayout()
        CType(Me.gpbNikiHikakuSonnekiZenkiOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNikiHikakuSonnekiZenkiOutput.SuspendLayout()
        CType(Me.gpbNikiHikakuSonnekiSeizoGenkaKoseihiBunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 5
        '
        'lblTitle
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(296, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "二期比較損益計算書出力様式設定"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.Dock = System.Windows.Forms.DockStyle.None
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 6
        Me.uclFixGuide.TabStop = False
        '
        'gpbNikiHikakuSonnekiTanniKbn
        '
        Me.gpbNikiHikakuSonnekiTanniKbn.Controls.Add(Me.optNikiHikakuSonnekiTanniKbn1)
        Me.gpbNikiHikakuSonnekiTanniKbn.Controls.Add(Me.optNikiHikakuSonnekiTanniKbn0)
        Me.gpbNikiHikakuSonnekiTanniKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbNikiHikakuSonnekiTanniKbn.HeaderAppearance = Appearance2
        Me.gpbNikiHikakuSonnekiTanniKbn.Location = New System.Drawing.Point(24, 104)
        Me.gpbNikiHikakuSonnekiTanniKbn.Name = "gpbNikiHikakuSonnekiTanniKbn"
        Me.gpbNikiHikakuSonnekiTanniKbn.Size = New System.Drawing.Size(312, 56)
        Me.gpbNikiHikakuSonnekiTanniKbn.TabIndex = 2
        Me.gpbNikiHikakuSonnekiTanniKbn.Text = "予約印刷時の出力単位"
        '
        'optNikiHikakuSonnekiTanniKbn1
        '
        Me.optNikiHikakuSonnekiTanniKbn1.Location = New System.Drawing.Point(128, 24)
        Me.optNikiHikakuSonnekiTanniKbn1.Name = "optNikiHikakuSonnekiTanniKbn1"
        Me.optNikiHikakuSonnekiTanniKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optNikiHikakuSonnekiTanniKbn1.TabIndex = 1
        Me.optNikiHikakuSonnekiTanniKbn1.Text = "千円"
        '
        'optNikiHikakuSonnekiTanniKbn0
        '
        Me.optNikiHikakuSonnekiTanniKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optNikiHikakuSonnekiTanniKbn0.Name = "optNikiHikakuSonnekiTanniKbn0"
        Me.optNikiHikakuSonnekiTanniKbn0.Size = New System.Drawing.Size(40, 20)
        Me.optNikiHikakuSonnekiTanniKbn0.TabIndex = 0
        Me.optNikiHikakuSonnekiTanniKbn0.Text = "円"
        '
        'gpbNikiHikakuSonnekiKessanShiwakeKbn
        '
        Me.gpbNikiHikakuSonnekiKessanShiwakeKbn.Controls.Add(Me.optNikiHikakuSonnekiKessanShiwakeKbn1)
        Me.gpbNikiHikakuSonnekiKessanShiwakeKbn.Controls.Add(Me.optNikiHikakuSonnekiKessanShiwakeKbn0)
        Me.gpbNikiHikakuSonnekiKessanShiwakeKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbNikiHikakuSonnekiKessanShiwakeKbn.HeaderAppearance = Appearance3
        Me.gpbNikiHikakuSonnekiKessanShiwakeKbn.Location = New System.Drawing.Point(24, 32)
        Me.gpbNikiHikakuSonnekiKessanShiwakeKbn.Name = "gpbNikiHikakuSonnekiKessanShiwakeKbn"
        Me.gpbNikiHikakuSonnekiKessanShiwakeKbn.Size = New System.Drawing.Size(312, 56)
        Me.gpbNikiHikakuSonnekiKessanShiwakeKbn.TabIndex = 1
        Me.gpbNikiHikakuSonnekiKessanShiwakeKbn.Text = "予約印刷時の決算仕訳"
        '
        'optNikiHikakuSonnekiKessanShiwakeKbn1
        '
        Me.optNikiHikakuSonnekiKessanShiwakeKbn1.Location = New System.Drawing.Point(128, 24)
        Me.optNikiHikakuSonnekiKessanShiwakeKbn1.Name = "optNikiHikakuSonnekiKessanShiwakeKbn1"
        Me.optNikiHikakuSonnekiKessanShiwakeKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optNikiHikakuSonnekiKessanShiwakeKbn1.TabIndex = 1
        Me.optNikiHikakuSonnekiKessanShiwakeKbn1.Text = "含まない"
        '
        'optNikiHikakuSonnekiKessanShiwakeKbn0
        '
        Me.optNikiHikakuSonnekiKessanShiwakeKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optNikiHikakuSonnekiKessanShiwakeKbn0.Name = "optNikiHikakuSonnekiKessanShiwakeKbn0"
        Me.optNikiHikakuSonnekiKessanShiwakeKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optNikiHikakuSonnekiKessanShiwakeKbn0.TabIndex = 0
        Me.optNikiHikakuSonnekiKessanShiwakeKbn0.Text = "含む"
        '
        'gpbNikiHikakuSonnekiZenkiOutput
        '
        Me.gpbNikiHikakuSonnekiZenkiOutput.Controls.Add(Me.optNikiHikakuSonnekiZenkiOutput1)
        Me.gpbNikiHikakuSonnekiZenkiOutput.Controls.Add(Me.optNikiHikakuSonnekiZenkiOutput0)
        Me.gpbNikiHikakuSonnekiZenkiOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbNikiHikakuSonnekiZenkiOutput.HeaderAppearance = Appearance4
        Me.gpbNikiHikakuSonnekiZenkiOutput.Location = New System.Drawing.Point(24, 176)
        Me.gpbNikiHikakuSonnekiZenkiOutput.Name = "gpbNikiHikakuSonnekiZenkiOutput"
        Me.gpbNikiHikakuSonnekiZenkiOutput.Size = New System.Drawing.Size(312, 56)
        Me.gpbNikiHikakuSonnekiZenkiOutput.TabIndex = 3
        Me.gpbNikiHikakuSonnekiZenkiOutput.Text = "前期金額"
        '
        'optNikiHikakuSonnekiZenkiOutput1
        '
        Me.optNikiHikakuSonnekiZenkiOutput1.Location = New System.Drawing.Point(128, 24)
        Me.optNikiHikakuSonnekiZenkiOutput1.Name = "optNikiHikakuSonnekiZenkiOutput1"
        Me.optNikiHikakuSonnekiZenkiOutput1.Size = New System.Drawing.Size(176, 20)
        Me.optNikiHikakuSonnekiZenkiOutput1.TabIndex = 1
        Me.optNikiHikakuSonnekiZenkiOutput1.Text = "同月残高"
        '
        'optNikiHikakuSonnekiZenkiOutput0
        '
        Me.optNikiHikakuSonnekiZenkiOutput0.Location = New System.Drawing.Point(16, 24)
        Me.optNikiHikakuSonnekiZenkiOutput0.Name = "optNikiHikakuSonnekiZenkiOutput0"
        Me.optNikiHikakuSonnekiZenkiOutput0.Size = New System.Drawing.Size(104, 20)
        Me.optNikiHikakuSonnekiZenkiOutput0.TabIndex = 0
        Me.optNikiHikakuSonnekiZenkiOutput0.Text = "期末残高"
        '
        'gpbNikiHikakuSonnekiSeizoGenkaKoseihiBunbo
        '
        Me.gpbNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.Controls.Add(Me.optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1)
        Me.gpbNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.Controls.Add(Me.optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0)
        Me.gpbNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.HeaderAppearance = Appearance5
        Me.gpbNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.Location = New System.Drawing.Point(24, 248)
        Me.gpbNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.Name = "gpbNikiHikakuSonnekiSeizoGenkaKoseihiBunbo"
        Me.gpbNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.Size = New System.Drawing.Size(312, 56)
        Me.gpbNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.TabIndex = 4
        Me.gpbNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.Text = "製造原価報告書の構成比の分母"
        '
        'optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1
        '
        Me.optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1.Location = New System.Drawing.Point(128, 24)
        Me.optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1.Name = "optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1"
        Me.optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1.Size = New System.Drawing.Size(168, 20)
        Me.optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1.TabIndex = 1
        Me.optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1.Text = "製造原価報告書合計"
        '
        'optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0
        '
        Me.optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0.Location = New System.Drawing.Point(16, 24)
        Me.optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0.Name = "optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0"
        Me.optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0.Size = New System.Drawing.Size(88, 20)
        Me.optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0.TabIndex = 0
        Me.optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0.Text = "売上高計"
        '
        'frmZaiFw2NikiHikakuSonnekiSettei
        '
        Me.Controls.Add(Me.gpbNikiHikakuSonnekiSeizoGenkaKoseihiBunbo)
        Me.Controls.Add(Me.gpbNikiHikakuSonnekiZenkiOutput)
        Me.Controls.Add(Me.gpbNikiHikakuSonnekiTanniKbn)
        Me.Controls.Add(Me.gpbNikiHikakuSonnekiKessanShiwakeKbn)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2NikiHikakuSonnekiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbNikiHikakuSonnekiKessanShiwakeKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbNikiHikakuSonnekiTanniKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbNikiHikakuSonnekiZenkiOutput, 0)
        Me.Controls.SetChildIndex(Me.gpbNikiHikakuSonnekiSeizoGenkaKoseihiBunbo, 0)
        CType(Me.gpbNikiHikakuSonnekiTanniKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNikiHikakuSonnekiTanniKbn.ResumeLayout(False)
        CType(Me.gpbNikiHikakuSonnekiKessanShiwakeKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNikiHikakuSonnekiKessanShiwakeKbn.ResumeLayout(False)
        CType(Me.gpbNikiHikakuSonnekiZenkiOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNikiHikakuSonnekiZenkiOutput.ResumeLayout(False)
        CType(Me.gpbNikiHikakuSonnekiSeizoGenkaKoseihiBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents gpbNikiHikakuSonnekiTanniKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optNikiHikakuSonnekiTanniKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikiHikakuSonnekiTanniKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbNikiHikakuSonnekiKessanShiwakeKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optNikiHikakuSonnekiKessanShiwakeKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikiHikakuSonnekiKessanShiwakeKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbNikiHikakuSonnekiZenkiOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optNikiHikakuSonnekiZenkiOutput1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikiHikakuSonnekiZenkiOutput0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbNikiHikakuSonnekiSeizoGenkaKoseihiBunbo As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
End Class
