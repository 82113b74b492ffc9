Partial Class frmZaiFw2SankiHikakuSonnekiYoshikiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbSankiPLKessanShiwakeKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optSankiPLKessanShiwakeKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSankiPLKessanShiwakeKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbSankiPLTanniKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optSankiPLTanniKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSankiPLTanniKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbSankiPLHasseiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optSankiPLHasseiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSankiPLHasseiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbSankiPLZennnenOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optSankiPLZennnenOutput0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSankiPLZennnenOutput1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbSankiPLSeizoGenkaKoseihiBunbo As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optSankiPLSeizoGenkaKoseihiBunbo0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSankiPLSeizoGenkaKoseihiBunbo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.gpbSankiPLTanniKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optSankiPLTanniKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSankiPLTanniKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbSankiPLKessanShiwakeKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optSankiPLKessanShiwakeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSankiPLKessanShiwakeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbSankiPLHasseiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optSankiPLHasseiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSankiPLHasseiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbSankiPLZennnenOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optSankiPLZennnenOutput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSankiPLZennnenOutput0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbSankiPLSeizoGenkaKoseihiBunbo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optSankiPLSeizoGenkaKoseihiBunbo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSankiPLSeizoGenkaKoseihiBunbo0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        CType(Me.gpbSankiPLTanniKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSankiPLTanniKbn.SuspendLayout()
        CType(Me.gpbSankiPLKessanShiwakeKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSankiPLKessanShiwakeKbn.SuspendLayout()
        CType(Me.gpbSankiPLHasseiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSankiPLHasseiKbn.SuspendLayout()
        CType(Me.gpbSankiPLZennnenOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSankiPLZennnenOutput.SuspendLayout()
        CType(Me.gpbSankiPLSeizoGenkaKoseihiBunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSankiPLSeizoGenkaKoseihiBunbo.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 7
        '
        'lblTitle
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(280, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "三期比較損益計算書出力様式設定"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 6
        Me.uclFixGuide.TabStop = False
        '
        'gpbSankiPLTanniKbn
        '
        Me.gpbSankiPLTanniKbn.Controls.Add(Me.optSankiPLTanniKbn1)
        Me.gpbSankiPLTanniKbn.Controls.Add(Me.optSankiPLTanniKbn0)
        Me.gpbSankiPLTanniKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbSankiPLTanniKbn.HeaderAppearance = Appearance2
        Me.gpbSankiPLTanniKbn.Location = New System.Drawing.Point(24, 104)
        Me.gpbSankiPLTanniKbn.Name = "gpbSankiPLTanniKbn"
        Me.gpbSankiPLTanniKbn.Size = New System.Drawing.Size(312, 56)
        Me.gpbSankiPLTanniKbn.TabIndex = 2
        Me.gpbSankiPLTanniKbn.Text = "予約印刷時の出力単位"
        '
        'optSankiPLTanniKbn1
        '
        Me.optSankiPLTanniKbn1.Location = New System.Drawing.Point(128, 24)
        Me.optSankiPLTanniKbn1.Name = "optSankiPLTanniKbn1"
        Me.optSankiPLTanniKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optSankiPLTanniKbn1.TabIndex = 1
        Me.optSankiPLTanniKbn1.Text = "千円"
        '
        'optSankiPLTanniKbn0
        '
        Me.optSankiPLTanniKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optSankiPLTanniKbn0.Name = "optSankiPLTanniKbn0"
        Me.optSankiPLTanniKbn0.Size = New System.Drawing.Size(40, 20)
        Me.optSankiPLTanniKbn0.TabIndex = 0
        Me.optSankiPLTanniKbn0.Text = "円"
        '
        'gpbSankiPLKessanShiwakeKbn
        '
        Me.gpbSankiPLKessanShiwakeKbn.Controls.Add(Me.optSankiPLKessanShiwakeKbn1)
        Me.gpbSankiPLKessanShiwakeKbn.Controls.Add(Me.optSankiPLKessanShiwakeKbn0)
        Me.gpbSankiPLKessanShiwakeKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbSankiPLKessanShiwakeKbn.HeaderAppearance = Appearance3
        Me.gpbSankiPLKessanShiwakeKbn.Location = New System.Drawing.Point(24, 32)
        Me.gpbSankiPLKessanShiwakeKbn.Name = "gpbSankiPLKessanShiwakeKbn"
        Me.gpbSankiPLKessanShiwakeKbn.Size = New System.Drawing.Size(312, 56)
        Me.gpbSankiPLKessanShiwakeKbn.TabIndex = 1
        Me.gpbSankiPLKessanShiwakeKbn.Text = "予約印刷時の決算仕訳"
        '
        'optSankiPLKessanShiwakeKbn1
        '
        Me.optSankiPLKessanShiwakeKbn1.Location = New System.Drawing.Point(128, 24)
        Me.optSankiPLKessanShiwakeKbn1.Name = "optSankiPLKessanShiwakeKbn1"
        Me.optSankiPLKessanShiwakeKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optSankiPLKessanShiwakeKbn1.TabIndex = 1
        Me.optSankiPLKessanShiwakeKbn1.Text = "含まない"
        '
        'optSankiPLKessanShiwakeKbn0
        '
        Me.optSankiPLKessanShiwakeKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optSankiPLKessanShiwakeKbn0.Name = "optSankiPLKessanShiwakeKbn0"
        Me.optSankiPLKessanShiwakeKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optSankiPLKessanShiwakeKbn0.TabIndex = 0
        Me.optSankiPLKessanShiwakeKbn0.Text = "含む"
        '
        'gpbSankiPLHasseiKbn
        '
        Me.gpbSankiPLHasseiKbn.Controls.Add(Me.optSankiPLHasseiKbn1)
        Me.gpbSankiPLHasseiKbn.Controls.Add(Me.optSankiPLHasseiKbn0)
        Me.gpbSankiPLHasseiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbSankiPLHasseiKbn.HeaderAppearance = Appearance4
        Me.gpbSankiPLHasseiKbn.Location = New System.Drawing.Point(24, 176)
        Me.gpbSankiPLHasseiKbn.Name = "gpbSankiPLHasseiKbn"
        Me.gpbSankiPLHasseiKbn.Size = New System.Drawing.Size(312, 56)
        Me.gpbSankiPLHasseiKbn.TabIndex = 3
        Me.gpbSankiPLHasseiKbn.Text = "予約印刷時の金額出力"
        '
        'optSankiPLHasseiKbn1
        '
        Me.optSankiPLHasseiKbn1.Location = New System.Drawing.Point(128, 24)
        Me.optSankiPLHasseiKbn1.Name = "optSankiPLHasseiKbn1"
        Me.optSankiPLHasseiKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optSankiPLHasseiKbn1.TabIndex = 1
        Me.optSankiPLHasseiKbn1.Text = "累計"
        '
        'optSankiPLHasseiKbn0
        '
        Me.optSankiPLHasseiKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optSankiPLHasseiKbn0.Name = "optSankiPLHasseiKbn0"
        Me.optSankiPLHasseiKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optSankiPLHasseiKbn0.TabIndex = 0
        Me.optSankiPLHasseiKbn0.Text = "発生"
        '
        'gpbSankiPLZennnenOutput
        '
        Me.gpbSankiPLZennnenOutput.Controls.Add(Me.optSankiPLZennnenOutput1)
        Me.gpbSankiPLZennnenOutput.Controls.Add(Me.optSankiPLZennnenOutput0)
        Me.gpbSankiPLZennnenOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbSankiPLZennnenOutput.HeaderAppearance = Appearance5
        Me.gpbSankiPLZennnenOutput.Location = New System.Drawing.Point(24, 248)
        Me.gpbSankiPLZennnenOutput.Name = "gpbSankiPLZennnenOutput"
        Me.gpbSankiPLZennnenOutput.Size = New System.Drawing.Size(312, 56)
        Me.gpbSankiPLZennnenOutput.TabIndex = 4
        Me.gpbSankiPLZennnenOutput.Text = "前期以前金額"
        '
        'optSankiPLZennnenOutput1
        '
        Me.optSankiPLZennnenOutput1.Location = New System.Drawing.Point(128, 24)
        Me.optSankiPLZennnenOutput1.Name = "optSankiPLZennnenOutput1"
        Me.optSankiPLZennnenOutput1.Size = New System.Drawing.Size(176, 20)
        Me.optSankiPLZennnenOutput1.TabIndex = 1
        Me.optSankiPLZennnenOutput1.Text = "各期同月残高"
        '
        'optSankiPLZennnenOutput0
        '
        Me.optSankiPLZennnenOutput0.Location = New System.Drawing.Point(16, 24)
        Me.optSankiPLZennnenOutput0.Name = "optSankiPLZennnenOutput0"
        Me.optSankiPLZennnenOutput0.Size = New System.Drawing.Size(104, 20)
        Me.optSankiPLZennnenOutput0.TabIndex = 0
        Me.optSankiPLZennnenOutput0.Text = "各期末残高"
        '
        'gpbSankiPLSeizoGenkaKoseihiBunbo
        '
        Me.gpbSankiPLSeizoGenkaKoseihiBunbo.Controls.Add(Me.optSankiPLSeizoGenkaKoseihiBunbo1)
        Me.gpbSankiPLSeizoGenkaKoseihiBunbo.Controls.Add(Me.optSankiPLSeizoGenkaKoseihiBunbo0)
        Me.gpbSankiPLSeizoGenkaKoseihiBunbo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbSankiPLSeizoGenkaKoseihiBunbo.HeaderAppearance = Appearance6
        Me.gpbSankiPLSeizoGenkaKoseihiBunbo.Location = New System.Drawing.Point(24, 320)
        Me.gpbSankiPLSeizoGenkaKoseihiBunbo.Name = "gpbSankiPLSeizoGenkaKoseihiBunbo"
        Me.gpbSankiPLSeizoGenkaKoseihiBunbo.Size = New System.Drawing.Size(312, 56)
        Me.gpbSankiPLSeizoGenkaKoseihiBunbo.TabIndex = 5
        Me.gpbSankiPLSeizoGenkaKoseihiBunbo.Text = "製造原価報告書の構成比の分母"
        '
        'optSankiPLSeizoGenkaKoseihiBunbo1
        '
        Me.optSankiPLSeizoGenkaKoseihiBunbo1.Location = New System.Drawing.Point(128, 24)
        Me.optSankiPLSeizoGenkaKoseihiBunbo1.Name = "optSankiPLSeizoGenkaKoseihiBunbo1"
        Me.optSankiPLSeizoGenkaKoseihiBunbo1.Size = New System.Drawing.Size(168, 20)
        Me.optSankiPLSeizoGenkaKoseihiBunbo1.TabIndex = 1
        Me.optSankiPLSeizoGenkaKoseihiBunbo1.Text = "製造原価報告書合計"
        '
        'optSankiPLSeizoGenkaKoseihiBunbo0
        '
        Me.optSankiPLSeizoGenkaKoseihiBunbo0.Location = New System.Drawing.Point(16, 24)
        Me.optSankiPLSeizoGenkaKoseihiBunbo0.Name = "optSankiPLSeizoGenkaKoseihiBunbo0"
        Me.optSankiPLSeizoGenkaKoseihiBunbo0.Size = New System.Drawing.Size(88, 20)
        Me.optSankiPLSeizoGenkaKoseihiBunbo0.TabIndex = 0
        Me.optSankiPLSeizoGenkaKoseihiBunbo0.Text = "売上高計"
        '
        'frmZaiFw2SankiHikakuSonnekiYoshikiSettei
        '
        Me.Controls.Add(Me.gpbSankiPLSeizoGenkaKoseihiBunbo)
        Me.Controls.Add(Me.gpbSankiPLZennnenOutput)
        Me.Controls.Add(Me.gpbSankiPLHasseiKbn)
        Me.Controls.Add(Me.gpbSankiPLTanniKbn)
        Me.Controls.Add(Me.gpbSankiPLKessanShiwakeKbn)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2SankiHikakuSonnekiYoshikiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbSankiPLKessanShiwakeKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbSankiPLTanniKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbSankiPLHasseiKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbSankiPLZennnenOutput, 0)
        Me.Controls.SetChildIndex(Me.gpbSankiPLSeizoGenkaKoseihiBunbo, 0)
        CType(Me.gpbSankiPLTanniKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSankiPLTanniKbn.ResumeLayout(False)
        CType(Me.gpbSankiPLKessanShiwakeKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSankiPLKessanShiwakeKbn.ResumeLayout(False)
        CType(Me.gpbSankiPLHasseiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSankiPLHasseiKbn.ResumeLayout(False)
        CType(Me.gpbSankiPLZennnenOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSankiPLZennnenOutput.ResumeLayout(False)
        CType(Me.gpbSankiPLSeizoGenkaKoseihiBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSankiPLSeizoGenkaKoseihiBunbo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
